Imports System.Drawing
Imports System.Data.OleDb


''' <summary>
''' Mono's DataGridView (6.8) neither raises RowHeaderMouseClick nor makes the clicked row current
''' when a row header is clicked, so the screens' row-header picks never ran there. The grids below
''' call Click from OnMouseClick: under Mono a left click on a row header makes that row current and
''' goes to the grid's OnRowHeaderMouseClick, as on .NET, which already raises it itself. A form's
''' plain grid calls it from its MouseClick handler with its RowHeaderMouseClick handler. A grid
''' whose OnCellMouseDown does not make the row current on .NET passes makeCurrent False.
''' </summary>
Public Module MonoRowHeader
    Friend ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Public Sub Click(ByVal grid As DataGridView, ByVal e As MouseEventArgs, ByVal onRowHeaderMouseClick As Action(Of DataGridViewCellMouseEventArgs), Optional ByVal makeCurrent As Boolean = True)
        If Not OnMono OrElse e.Button <> MouseButtons.Left Then Exit Sub
        Dim hit As DataGridView.HitTestInfo = grid.HitTest(e.X, e.Y)
        If hit.Type <> DataGridViewHitTestType.RowHeader Then Exit Sub
        If makeCurrent Then grid.CurrentCell = grid(If(grid.CurrentCell Is Nothing, grid.Columns.GetFirstColumn(DataGridViewElementStates.Visible).Index, grid.CurrentCell.ColumnIndex), hit.RowIndex)
        Dim r As Rectangle = grid.GetRowDisplayRectangle(hit.RowIndex, False)
        onRowHeaderMouseClick(New DataGridViewCellMouseEventArgs(-1, hit.RowIndex, e.X - r.X, e.Y - r.Y, e))
    End Sub
End Module

''' <summary>
''' Grid with only the shared styling and no behaviour overrides; users cannot add, delete or edit
''' rows because editing is programmatic only.
''' </summary>
Public Class MyGridUnMofified
    Inherits DataGridView
    Sub New()
        Me.AutoGenerateColumns = False 'Important since we bind dyn otherwise it would create extra columns
        Me.EnableHeadersVisualStyles = False
        Me.BackgroundColor = Color.GhostWhite
        Me.BorderStyle = BorderStyle.FixedSingle
        Me.CellBorderStyle = DataGridViewCellBorderStyle.None
        Me.RowTemplate.Height = 18
        Me.ColumnHeadersHeight = 20
        Me.RowsDefaultCellStyle.BackColor = Color.White
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.White 'Since no use selecting anything
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        Me.RowHeadersDefaultCellStyle.SelectionBackColor = Color.RoyalBlue
        Me.AllowUserToAddRows = False
        Me.AllowUserToDeleteRows = False
        Me.AllowUserToOrderColumns = False
        Me.MultiSelect = False
        Me.EditMode = DataGridViewEditMode.EditProgrammatically
        Me.ColumnHeadersDefaultCellStyle.BackColor = SystemColors.GradientInactiveCaption
        Me.RowHeadersDefaultCellStyle.BackColor = SystemColors.GradientInactiveCaption
    End Sub
    ''' <summary>
    ''' Under Mono a row-header click reaches OnRowHeaderMouseClick only through MonoRowHeader.
    ''' </summary>
    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        MonoRowHeader.Click(Me, e, AddressOf OnRowHeaderMouseClick)
    End Sub


End Class

''' <summary>
''' Read-only selection grid that reports row changes, Enter, row-header clicks, Escape and loss of
''' focus as its own events.
''' </summary>
Public Class MyGridSelect
    Inherits DataGridView
    Event UserSelect(ByVal er As String)
    Event UserChangedRows(ByVal er As Integer)
    Event UserEscape()
    Event ItLostFocus()
    Event UserClickedHeader(ByVal er As Integer)
    ''' <summary>
    ''' Index of the row the current cell last entered, set by OnRowEnter and reported when Enter is
    ''' pressed.
    ''' </summary>
    Dim RowId As Integer

    Sub New()
        Me.AutoGenerateColumns = False 'Important since we bind dyn otherwise it would create extra columns
        Me.EnableHeadersVisualStyles = False
        Me.BackgroundColor = Color.GhostWhite
        Me.BorderStyle = BorderStyle.FixedSingle
        Me.CellBorderStyle = DataGridViewCellBorderStyle.None
        Me.RowTemplate.Height = 18
        Me.ColumnHeadersHeight = 20
        Me.RowsDefaultCellStyle.BackColor = Color.White
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.RoyalBlue
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        Me.RowHeadersDefaultCellStyle.SelectionBackColor = Color.RoyalBlue
        Me.AllowUserToAddRows = False
        Me.AllowUserToDeleteRows = False
        Me.AllowUserToOrderColumns = False
        Me.MultiSelect = False
        Me.EditMode = DataGridViewEditMode.EditProgrammatically
    End Sub
    ''' <summary>
    ''' Enter is consumed so the grid does not move to the next row, and the remembered row index is
    ''' raised in its text form through the String parameter of UserSelect.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.Enter
                RaiseEvent UserSelect(RowId)
                Return True
            Case Keys.Escape
                ' Unbinding comes before Rows.Clear because a bound grid does not allow its Rows
                ' collection to be cleared.
                Me.DataSource = Nothing
                Me.Rows.Clear()
                RaiseEvent UserEscape()
            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function
    Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)
        MyBase.OnLostFocus(e)
        RaiseEvent ItLostFocus()
    End Sub
    ''' <summary>
    ''' MyBase.OnRowEnter is not called, so handlers on the standard RowEnter event do not run;
    ''' UserChangedRows takes its place.
    ''' </summary>
    Protected Overrides Sub OnRowEnter(ByVal e As DataGridViewCellEventArgs)
        RowId = e.RowIndex
        RaiseEvent UserChangedRows(RowId)
    End Sub
    ''' <summary>
    ''' Reports the clicked header's row index directly, not the stored RowId, so it works even if
    ''' the click did not move the current row.
    ''' </summary>
    Protected Overrides Sub OnRowHeaderMouseClick(ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
        RaiseEvent UserSelect(e.RowIndex)
    End Sub
    ''' <summary>
    ''' Under Mono a row-header click reaches OnRowHeaderMouseClick only through MonoRowHeader.
    ''' </summary>
    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        MonoRowHeader.Click(Me, e, AddressOf OnRowHeaderMouseClick)
    End Sub
    ''' <summary>
    ''' Header-row clicks (row index -1) are ignored; the base handler is not called, so a cell
    ''' click toggles that row's selection instead of the default mouse-down handling.
    ''' </summary>
    Protected Overrides Sub OnCellMouseDown(ByVal e As DataGridViewCellMouseEventArgs)
        If e.RowIndex < 0 Then Exit Sub
        Rows(e.RowIndex).Selected = Not Rows(e.RowIndex).Selected
        Return
    End Sub
End Class

''' <summary>
''' Styled grid whose cell clicks toggle row selection and report the clicked row index through
''' UserClicked.
''' </summary>
Public Class ReceiversGrid
    Inherits DataGridView

    Event UserClicked(ByVal er As Integer)
    Dim RowId As Integer

    Public Sub New()
        Me.AutoGenerateColumns = False 'Important since we bind dyn otherwise it would create extra columns
        Me.EnableHeadersVisualStyles = False
        Me.BackgroundColor = Color.GhostWhite
        Me.BorderStyle = BorderStyle.FixedSingle
        Me.CellBorderStyle = DataGridViewCellBorderStyle.None
        Me.RowTemplate.Height = 18
        Me.ColumnHeadersHeight = 20

        Me.RowsDefaultCellStyle.BackColor = Color.White
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.RoyalBlue
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan

        Me.RowHeadersDefaultCellStyle.SelectionBackColor = Color.RoyalBlue
        Me.AllowUserToAddRows = False
        Me.AllowUserToDeleteRows = False
        Me.AllowUserToOrderColumns = False
        Me.MultiSelect = False

        Me.EditMode = DataGridViewEditMode.EditProgrammatically
    End Sub

    ''' <summary>
    ''' Same toggle as the selection grid, but the row index is also raised after the selection
    ''' state has changed.
    ''' </summary>
    Protected Overrides Sub OnCellMouseDown(ByVal e As DataGridViewCellMouseEventArgs)
        If e.RowIndex < 0 Then Exit Sub
        Rows(e.RowIndex).Selected = Not Rows(e.RowIndex).Selected
        RaiseEvent UserClicked(e.RowIndex)
    End Sub
    ''' <summary>
    ''' Mono's base mouse-down on a row header selects that row alone and never calls OnCellMouseDown,
    ''' so under Mono a row-header press goes to the toggle above instead, as on .NET.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        Dim hit As HitTestInfo = HitTest(e.X, e.Y)
        If MonoRowHeader.OnMono AndAlso hit.Type = DataGridViewHitTestType.RowHeader Then
            OnCellMouseDown(New DataGridViewCellMouseEventArgs(-1, hit.RowIndex, e.X, e.Y, e))
        Else
            MyBase.OnMouseDown(e)
        End If
    End Sub
    ''' <summary>
    ''' Overridden with an empty body, so base mouse-up handling never runs for this grid.
    ''' </summary>
    Protected Overrides Sub OnCellMouseUp(ByVal e As DataGridViewCellMouseEventArgs)

    End Sub
    ''' <summary>
    ''' Under Mono a row-header click reaches OnRowHeaderMouseClick only through MonoRowHeader.
    ''' </summary>
    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        MonoRowHeader.Click(Me, e, AddressOf OnRowHeaderMouseClick, False)
    End Sub

End Class

''' <summary>
''' Part-search grid: setuppg runs a query against the ITEMLIST table, and the outcome comes back as
''' ExactMatch, MatchesFound or NoMatch, followed by UserSelect, UserEscape or UserPressedF1 from
''' the keyboard or a row-header click.
''' </summary>
Public Class MyFindPartsGrid
    Inherits DataGridView
    Event UserSelect(ByVal er As String)
    Event UserChangedRows(ByVal er As Integer)
    Event NoMatch()
    Event ExactMatch(ByVal srchstring As String)
    Event MatchesFound()
    Event UserEscape()
    Event UserPressedF1()

    ''' <summary>
    ''' Search column and text, set by setuppg and read by FindPart.
    ''' </summary>
    Dim FldName As String
    Dim SrchString As String

    ''' <summary>
    ''' Loose variants of the part number, built by the helper functions below for the LIKE search.
    ''' </summary>
    Dim FindStr1 As String
    Dim FindStr2 As String
    Dim FindStr3 As String
    Dim FindStr4 As String

    Dim SQ As String
    ''' <summary>
    ''' One connection, command and adapter are reused for every query; the connection is opened
    ''' only if it is closed and is closed again after each Fill.
    ''' </summary>
    Dim CONN As New OleDbConnection
    Dim CMD As New OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    ''' <summary>
    ''' Holds the ITEMLIST table, which FindPart fills and the key and mouse handlers read, so a
    ''' search must have run before Enter, Escape or a header click.
    ''' </summary>
    Dim DS As New DataSet
    Dim RowId As Integer

    ''' <summary>
    ''' Entry point: the connection string must be set before FindPart opens the connection, so it
    ''' is assigned on every call.
    ''' </summary>
    Sub setuppg(ByVal sFldName As String, ByVal Srch_String As String)
        CONN.ConnectionString = "Provider = Microsoft.ACE.OLEDB.12.0;data source = C:\MelsaDexDB\NewMelsaDexDB.accdb"

        FldName = sFldName
        SrchString = Srch_String
        FindPart()
    End Sub

    Sub New()
        Me.AutoGenerateColumns = False 'Important since we bind dyn otherwise it would create extra columns
        Me.EnableHeadersVisualStyles = False
        Me.BackgroundColor = Color.GhostWhite
        Me.BorderStyle = BorderStyle.FixedSingle
        Me.CellBorderStyle = DataGridViewCellBorderStyle.None
        Me.RowTemplate.Height = 18
        Me.ColumnHeadersHeight = 20

        Me.RowsDefaultCellStyle.BackColor = Color.White
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.RoyalBlue
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.White

        Me.RowHeadersDefaultCellStyle.SelectionBackColor = Color.RoyalBlue
        Me.AllowUserToAddRows = False
        Me.AllowUserToDeleteRows = False
        Me.AllowUserToOrderColumns = False
        Me.MultiSelect = False

        Me.DefaultCellStyle.ForeColor = Color.Black
        Me.EditMode = DataGridViewEditMode.EditProgrammatically
    End Sub

    Protected Sub FindPart()
        ' On the first search the table does not exist yet, because Fill creates it; on later
        ' searches its old rows are removed so results never accumulate.
        If DS.Tables("ITEMLIST") IsNot Nothing Then DS.Tables("ITEMLIST").Clear()

        ' The comparison ignores case; any field name other than PARTNO gives a description
        ' search.
        If UCase(FldName) = "PARTNO" Then

            'Search for exact match
            SQ = "select * from itemlist where partno = ?"
            SQ = SQ & " order by stockitem,lastpurdate desc"

            CMD.Connection = CONN
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            ' OLE DB matches ? placeholders by position, not by name, and a Nothing search text is
            ' sent as an empty string.
            CMD.Parameters.AddWithValue("@partno", If(SrchString, ""))
            DA.SelectCommand = CMD

            If CONN.State = ConnectionState.Closed Then CONN.Open()
            DA.Fill(DS, "ITEMLIST")
            CONN.Close()

            ' On an exact match the rows stay in ITEMLIST but are not bound to the grid; only the
            ' search text is reported.
            If DS.Tables("ITEMLIST").Rows.Count > 0 Then
                RaiseEvent ExactMatch(SrchString)
            Else
                'Full Search for similar parts
                FindStr1 = SymbToWildCard(SrchString)
                ' For input 0A-12/B the variants are 0A%12%B, 0A12B, 0A-12/B (no spaces to remove)
                ' and A-12/B.
                FindStr2 = RemoveSymb(SrchString)
                FindStr3 = RemoveSpace(SrchString)
                FindStr4 = RemFirst0(SrchString)

                ' Reached only when the exact search returned no rows, so this Fill adds to an
                ' empty table.
                SQ = "select * from ITEMLIST where ("
                SQ = SQ & " partno like ? or "
                SQ = SQ & " PartNo like ? or"
                SQ = SQ & " PartNo like ? or"
                SQ = SQ & " PartNo like ? or"
                SQ = SQ & " partno like ?)"
                SQ = SQ & " order by stockitem,lastpurdate desc"

                CMD.Connection = CONN
                CMD.CommandText = SQ
                CMD.Parameters.Clear()
                ' Parameter order must follow the five placeholders; each value is wrapped in % so
                ' that, for example, 0A%12%B becomes %0A%12%B% and matches the text anywhere in
                ' partno.
                CMD.Parameters.AddWithValue("@p0", "%" & SrchString & "%")
                CMD.Parameters.AddWithValue("@p1", "%" & FindStr1 & "%")
                CMD.Parameters.AddWithValue("@p2", "%" & FindStr2 & "%")
                CMD.Parameters.AddWithValue("@p3", "%" & FindStr3 & "%")
                CMD.Parameters.AddWithValue("@p4", "%" & FindStr4 & "%")
                DA.SelectCommand = CMD

                If CONN.State = ConnectionState.Closed Then CONN.Open()
                DA.Fill(DS, "ITEMLIST")
                CONN.Close()

                ' MatchesFound is raised before binding, so its handlers run while the grid is
                ' still empty.
                If DS.Tables("ITEMLIST").Rows.Count > 0 Then
                    RaiseEvent MatchesFound()
                    ' The first row is selected and the grid is focused so Enter works without a
                    ' click.
                    Me.DataSource = DS.Tables("ITEMLIST")
                    Me.Rows(0).Selected = True
                    Me.Focus()
                Else
                    RaiseEvent NoMatch()
                End If
            End If
        Else
            'Description Search
            SQ = "select * from ITEMLIST where PartName like ?"
            ' Description matches are any PartName containing the text, in the same order as part
            ' searches.
            SQ = SQ & " order by stockitem,lastpurdate desc"

            CMD.Connection = CONN
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@partname", "%" & SrchString & "%")
            DA.SelectCommand = CMD
            If CONN.State = ConnectionState.Closed Then CONN.Open()
            DA.Fill(DS, "ITEMLIST")
            CONN.Close()

            If DS.Tables("ITEMLIST").Rows.Count > 0 Then
                RaiseEvent MatchesFound()
                Me.DataSource = DS.Tables("ITEMLIST")
                Me.Rows(0).Selected = True
                Me.Focus()
            Else
                RaiseEvent NoMatch()
            End If
        End If
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.Enter
                ' RowId is a grid row index, so the part number is read from that grid row's bound
                ' item, which stays correct when the grid is sorted.
                If RowId >= 0 AndAlso RowId < Me.Rows.Count Then
                    RaiseEvent UserSelect(CType(Me.Rows(RowId).DataBoundItem, DataRowView)("partno"))
                End If
                Return True
            Case Keys.Escape
                ' The grid is unbound before its rows are cleared, and the table rows are emptied
                ' as well.
                Me.DataSource = Nothing
                DS.Tables("ITEMLIST").Rows.Clear()
                Me.Rows.Clear()
                RaiseEvent UserEscape()
                Return True
            Case Keys.F1
                RaiseEvent UserPressedF1()
                Return True
            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function

    ''' <summary>
    ''' Only the row index is stored; the base handler is not called.
    ''' </summary>
    Protected Overrides Sub OnRowEnter(ByVal e As DataGridViewCellEventArgs)
        RowId = e.RowIndex
    End Sub
    ''' <summary>
    ''' Uses the stored RowId rather than the clicked row's index.
    ''' </summary>
    Protected Overrides Sub OnRowHeaderMouseClick(ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
        RaiseEvent UserSelect(CType(Me.Rows(RowId).DataBoundItem, DataRowView)("partno"))
    End Sub

    ''' <summary>
    ''' Under Mono a row-header click reaches OnRowHeaderMouseClick only through MonoRowHeader.
    ''' </summary>
    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        MonoRowHeader.Click(Me, e, AddressOf OnRowHeaderMouseClick)
    End Sub

    'Add
    Public Function SymbToWildCard(ByVal OrigStr) As String
        ' Each of * - @ # + / and \ becomes %, so 12-34 becomes 12%34 and matches any characters
        ' in that place.
        Dim TempStr As String = Replace(OrigStr, "*", "%")
        TempStr = Replace(TempStr, "-", "%")
        TempStr = Replace(TempStr, "@", "%")
        TempStr = Replace(TempStr, "#", "%")
        TempStr = Replace(TempStr, "+", "%")
        TempStr = Replace(TempStr, "/", "%")
        TempStr = Replace(TempStr, "\", "%")
        SymbToWildCard = TempStr
    End Function

    'Remove
    Public Function RemoveSymb(ByVal OrigStr) As String
        ' Removes the same symbols entirely, so 12-34 becomes 1234.
        Dim TempStr As String = Replace(OrigStr, "*", "")
        TempStr = Replace(TempStr, "-", "")
        TempStr = Replace(TempStr, "@", "")
        TempStr = Replace(TempStr, "#", "")
        TempStr = Replace(TempStr, "+", "")
        TempStr = Replace(TempStr, "/", "")
        TempStr = Replace(TempStr, "\", "")
        RemoveSymb = TempStr
    End Function
    ''' <summary>
    ''' Removes every space, so 12 34 becomes 1234.
    ''' </summary>
    Public Function RemoveSpace(ByVal OrigStr) As String
        Dim TempStr As String = Replace(OrigStr, " ", "")
        RemoveSpace = TempStr
    End Function
    'Removes 1 leading zero
    Public Function RemFirst0(ByVal srcString) As String
        ' Only one leading zero is removed: 007 becomes 07, and an empty string is returned
        ' unchanged.
        If Mid(srcString, 1, 1) = "0" Then
            RemFirst0 = Mid(srcString, 2)
        Else
            RemFirst0 = srcString
        End If
    End Function

End Class
