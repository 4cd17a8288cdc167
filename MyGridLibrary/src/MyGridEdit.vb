Imports System
Imports System.Windows.Forms
Imports System.Drawing
''' <summary>
''' Turns a DataGridView into a keyboard-driven entry grid. ProcessCmdKey intercepts keys and
''' records the current position in RowIdx and CellIdx. It then raises an event for the host, moves
''' the current cell through UsrPressEnter, UserDownArrow or UserUpArrow, or passes the key to the
''' base class. Moving past the last row never adds a row: UserAddRow is raised with the new row's
''' index and the host must add it.
''' </summary>
Public Class MyGridEdit
    Inherits DataGridView
    Public Event UserAddRow(ByVal RowNum As Integer) 'When the user enter the last row cell and presses Enter, Tab, or Down
    Public Event UserEscape(ByVal sender As Object) 'When the user presses Escape
    Public Event UserDel(ByVal er As Integer) 'When a user presses shift+delete key
    Public Event UserDown(ByVal er As String) 'When user presses Down to go down a row
    Public Event UserUp(ByVal er As String) 'When user presses Up to go up a row
    Public Event UserEnter(ByVal row As Integer, ByVal cell As Integer) 'When user presses Enter 
    Public Event LastRow(ByVal er As Boolean) 'When user tries to press Down but is already on the last row
    Public Event UserPressedF1(ByVal er As Integer) 'When user Presses F1
    Public Event UserPressedF2(ByVal er As Integer) 'When user Presses F2
    Public Event UserPressedF3(ByVal er As Integer) 'When user Presses F3
    Public Event UserPressedF4(ByVal er As Integer) 'When user Presses F4
    Public Event UserPageDown(ByVal row As Integer, ByVal cell As Integer) ' When user presses Page Down to go to the next Page
    ''' <summary>
    ''' Refreshed on every key while rows exist; they hold the position from before any move that
    ''' key causes.
    ''' </summary>
    Dim RowIdx As Integer 'row index
    Dim CellIdx As Integer 'cell index
    
    Public Sub New()
        ' Columns must be defined by the host, and rows cannot be added or deleted through the UI,
        ' so new rows come only from the UserAddRow handler.
        Me.AutoGenerateColumns = False
        Me.EnableHeadersVisualStyles = False
        Me.BackgroundColor = Color.GhostWhite
        Me.BorderStyle = BorderStyle.FixedSingle
        Me.CellBorderStyle = DataGridViewCellBorderStyle.None
        Me.RowTemplate.Height = 18
        Me.ColumnHeadersHeight = 20
        Me.RowsDefaultCellStyle.BackColor = Color.White
        Me.RowsDefaultCellStyle.SelectionBackColor = Color.White
        Me.AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray
        Me.RowHeadersDefaultCellStyle.SelectionBackColor = Color.RoyalBlue
        Me.AllowUserToAddRows = False
        Me.AllowUserToDeleteRows = False
        Me.AllowUserToOrderColumns = False
        Me.MultiSelect = False
        Me.EditMode = DataGridViewEditMode.EditOnEnter
    End Sub
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' With no rows, every key raises UserEscape with an empty string as sender, and the
        ' function returns False by default without calling the base grid.
        If Me.RowCount = 0 Then 'if datagridview is empty
            RaiseEvent UserEscape("")
        Else
            RowIdx = Me.CurrentCell.RowIndex
            CellIdx = Me.CurrentCell.ColumnIndex
            If keyData = Keys.Enter OrElse keyData = Keys.Tab OrElse keyData = Keys.Down OrElse keyData = Keys.Up OrElse keyData = Keys.Escape Then EndUntouchedEdit(keyData = Keys.Escape)
            'going to control user buttons pressed
            Select Case keyData

                Case Keys.Escape ' ESC
                    RaiseEvent UserEscape(Me)
                    ' False lets the key continue through normal processing after the host has
                    ' been told.
                    Return False ' Just ignore the key

                Case Keys.F1 ' F1 key pressed
                    RaiseEvent UserPressedF1(RowIdx) 'send the row of the grid
                    Return True

                Case Keys.F2 ' F2 key pressed
                    RaiseEvent UserPressedF2(CellIdx) 'send the column of the grid
                    Return True

                Case Keys.F3 ' F3 key pressed
                    RaiseEvent UserPressedF3(CellIdx) 'send the column of the grid
                    Return True

                Case Keys.F4 ' F4 key pressed
                    RaiseEvent UserPressedF4(CellIdx) 'send the column of the grid
                    Return True

                Case Keys.PageDown
                    RaiseEvent UserPageDown(RowIdx, CellIdx) 'send grid coordinates
                    Return True

                ' The grid does not remove the row; that is left to the UserDel handler.
                Case Keys.Shift Or Keys.Delete ' shift+Del
                    ' Removing the current row, Mono writes its edit into the row below and begins an
                    ' edit there, filled from the data row after it (empty under the last line), which
                    ' leaving the grid writes. As .NET, under Mono the text edit is ended unwritten before
                    ' the delete, the one begun by it ended unwritten, and the edit begun afresh on the row
                    ' in place; if the handler kept the row, with the text and caret it had.
                    Dim Box As TextBox = If(MonoRowHeader.OnMono, TryCast(Me.EditingControl, TextBox), Nothing), Count As Integer = Me.RowCount
                    Dim Kept As String = If(Box Is Nothing, Nothing, Box.Text), At As Integer = If(Box Is Nothing, 0, Box.SelectionStart)
                    If Box IsNot Nothing Then Me.CancelEdit()
                    RaiseEvent UserDel(RowIdx)
                    If MonoRowHeader.OnMono AndAlso Me.CurrentCellAddress.Y <> RowIdx Then Me.CancelEdit()
                    If MonoRowHeader.OnMono Then Me.BeginEdit(True)
                    If Box IsNot Nothing AndAlso Me.RowCount = Count AndAlso Kept <> Me.EditingControl.Text Then Me.EditingControl.Text = Kept : CType(Me.EditingControl, TextBox).SelectionStart = At
                    If keyData = Keys.None Then
                        Return False
                    Else
                        Return True
                    End If

                Case Keys.Shift Or Keys.Tab
                    Return True


                    'Special options here for enter/arrow keys/tab
                Case Keys.Tab ' TAB
                    ' No Return here: Tab reaches the second Select, is ignored there, and the
                    ' function returns True, with no UserEnter event.
                    UsrPressEnter() 'implement underlying class action without arrow/enter keys                

                Case Keys.Enter
                    UsrPressEnter()
                    ' The handler gets the cell the user left, since RowIdx and CellIdx were read
                    ' before UsrPressEnter moved the current cell.
                    RaiseEvent UserEnter(RowIdx, CellIdx)
                    Return True

                Case Keys.Down ' down arrow
                    UserDownArrow()
                    Return True

                Case Keys.Right ' right arrow
                    ' Right arrow is consumed; Left is not listed and reaches the base grid.
                    Return True

                Case Keys.Up ' up arrow 
                    UserUpArrow() 
                    Return True

                Case Else

            End Select


            Select Case keyData
                Case Keys.Tab     'ignoring these keys
                ' Plain Delete is reported as handled without reaching the base grid.
                Case Keys.Delete  'ignoring the DEL key
                Case Else
 
                    If MyBase.ProcessCmdKey(msg, keyData) Then
                        Return True
                    Else
                        Return False
                    End If
            End Select
            Return True

        End If
    End Function
    ''' <summary>
    ''' Mono's DataGridView commits a cell that was not typed into as well, and a formatted value
    ''' such as "$12.50" does not parse back, so the cell could not be left. Under Mono such an edit
    ''' is only ended before the keys and clicks that move on, as .NET leaves it uncommitted. Escape
    ''' ends it too: else the blank new line's empty edit is written over the "delete" the host's
    ''' UserEscape puts into it, once the grid is left, and the blank line is saved. Before the
    ''' other keys and clicks the cell is first validated, as .NET's EndEdit validates an untouched
    ''' edit too (an empty description lists all the items). Mono's CancelEdit drops the focus with
    ''' the edit box, where .NET's grid keeps it, so the grid takes it back.
    ''' </summary>
    Private Sub EndUntouchedEdit(Optional ByVal escape As Boolean = False)
        If Not (MonoRowHeader.OnMono AndAlso TypeOf Me.EditingControl Is TextBox AndAlso Me.EditingControl.Text = CStr(Me.CurrentCell.FormattedValue)) Then Exit Sub
        If Not escape Then MyBase.OnCellValidating(CType(Activator.CreateInstance(GetType(DataGridViewCellValidatingEventArgs), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, New Object() {Me.CurrentCell.ColumnIndex, Me.CurrentCell.RowIndex, Me.EditingControl.Text}, Nothing), DataGridViewCellValidatingEventArgs))
        Dim HadFocus As Boolean = Me.EditingControl.ContainsFocus
        Me.CancelEdit()
        If HadFocus Then Me.Focus()
    End Sub
    ''' <summary>
    ''' Mono paints no text in a cell whose font is taller than the row's height less 3 pixels,
    ''' where .NET draws it clipped; under Mono the rows are kept tall enough for the rows' font.
    ''' </summary>
    Protected Overrides Sub OnRowsDefaultCellStyleChanged(ByVal e As EventArgs)
        MyBase.OnRowsDefaultCellStyleChanged(e)
        If MonoRowHeader.OnMono AndAlso Me.RowsDefaultCellStyle.Font IsNot Nothing Then Me.RowTemplate.MinimumHeight = Me.RowsDefaultCellStyle.Font.Height + 3
    End Sub
    ''' <summary>
    ''' .NET's grid leaves its current cell (CellLeave) as the focus leaves the grid, as when Enter on
    ''' the last line sends the host on to another box; Mono's does not, so under Mono it is left here.
    ''' </summary>
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        If MonoRowHeader.OnMono AndAlso Me.CurrentCell IsNot Nothing Then MyBase.OnCellLeave(New DataGridViewCellEventArgs(Me.CurrentCell.ColumnIndex, Me.CurrentCell.RowIndex))
        MyBase.OnLeave(e)
    End Sub
    ''' <summary>
    ''' .NET's control, disabled while the focus is in it or its edit box, passes the focus on to the
    ''' next control of its container, so the grid is left before the host's next line; Mono's keeps
    ''' it, so under Mono it is passed on here.
    ''' </summary>
    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        If MonoRowHeader.OnMono AndAlso Not Me.Enabled AndAlso Me.ContainsFocus Then CType(Me.GetContainerControl(), Control).SelectNextControl(Me, True, True, True, True)
        MyBase.OnEnabledChanged(e)
    End Sub
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        EndUntouchedEdit()
        MyBase.OnMouseDown(e)
    End Sub
    ''' <summary>
    ''' The host moving the current cell to another one ends an untouched edit too (the account cell
    ''' a payables screen goes back to after a search), which Mono would refuse to commit.
    ''' </summary>
    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        If Me.CurrentCell IsNot Nothing AndAlso (columnIndex <> Me.CurrentCell.ColumnIndex OrElse rowIndex <> Me.CurrentCell.RowIndex) Then EndUntouchedEdit(True)
        Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
    End Function
    ''' <summary>
    ''' Under Mono a row-header click reaches OnRowHeaderMouseClick only through MonoRowHeader.
    ''' </summary>
    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        MonoRowHeader.Click(Me, e, AddressOf OnRowHeaderMouseClick)
    End Sub
    ''' <summary>
    ''' Mono also reads the edited value before CellValidating and writes it after, over what the
    ''' host put into the edit while validating (a description picked for the typed search); .NET
    ''' writes the edit as it stands then, and so does this under Mono.
    ''' </summary>
    Private Validated As String
    Protected Overrides Sub OnCellValidating(ByVal e As DataGridViewCellValidatingEventArgs)
        MyBase.OnCellValidating(e)
        If MonoRowHeader.OnMono AndAlso Not e.Cancel AndAlso TypeOf Me.EditingControl Is TextBox AndAlso Me.EditingControl.Text <> CStr(e.FormattedValue) Then Validated = Me.EditingControl.Text
    End Sub
    Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellValueChanged(e)
        If Validated Is Nothing Then Exit Sub
        Dim edit As String = Validated
        Validated = Nothing
        Me(e.ColumnIndex, e.RowIndex).Value = edit
    End Sub
    ''' <summary>
    ''' Commits the edit, then selects the first non-read-only column to the right of the current
    ''' one, wrapping to column 0 of the next row. With 4 columns and column 1 read-only: from
    ''' column 0 it skips 1 and selects column 2; from column 3 on the last of 3 rows, RowNum
    ''' becomes 3, equal to RowCount, so UserAddRow(3) is raised and the cell stays put.
    ''' </summary>
    Public Sub UsrPressEnter()
        Dim RowNum, CellNum As Integer
        RowNum = Me.CurrentCell.RowIndex
        CellNum = Me.CurrentCell.ColumnIndex
        Me.EndEdit()
            Dim idx As Integer
            idx = CellNum + 1

            
                ' step through remaining tab order of current row
            For idx = idx To Math.Max(20, Me.Columns.Count)
                If idx = Me.Columns.Count Then
                    RowNum = RowNum + 1
                    ' After the wrap, Continue For moves idx to 1, so a read-only column 0 is
                    ' still skipped.
                    idx = 0
                    If RowNum = Me.RowCount Then
                        RaiseEvent UserAddRow(RowNum)
                        Exit For 'Implemented in main
                    End If
                End If
                ' skip over columns marked read-only
                If Me.Columns(idx).ReadOnly = True Then
                    Continue For
                End If
                Me.CurrentCell = Me(idx, RowNum)
                Me.CurrentCell.Selected = True
                Exit For
            Next


    End Sub
   
    ''' <summary>
    ''' On the last row RowNum+1 always equals RowCount, so UserAddRow is raised with the new row's
    ''' index and the cell does not move.
    ''' </summary>
    Protected Sub UserDownArrow()
        Dim CellNum, RowNum As Integer
        CellNum = Me.CurrentCell.ColumnIndex
        RowNum = Me.CurrentCell.RowIndex

        If (RowNum < Me.RowCount - 1) Then 'Away from the last row
            RowNum = RowNum + 1 
            Me.CurrentCell = Me(CellNum, RowNum)
        Else 'On the last row

            RowNum = RowNum + 1 'Add as temp
            If (RowNum = Me.RowCount) Then 'If we are in the last row and you press down. (There are more than one row)
                RaiseEvent UserAddRow(RowNum) 'Time to raise an event.
            End If
        End If
      End Sub

    ''' <summary>
    ''' Raises UserUp with the row index after any move, converted to a string, so from the first
    ''' row it still fires with "0".
    ''' </summary>
    Protected Sub UserUpArrow()
        Dim RowNum, CellNum As Integer
        CellNum = Me.CurrentCell.ColumnIndex
        RowNum = Me.CurrentCell.RowIndex
        If RowNum > 0 Then ' Not at first row, move up one row
            RowNum = RowNum - 1
            Me.CurrentCell = Me(CellNum, RowNum)
        End If
        Me.EndEdit()
        RaiseEvent UserUp(RowNum)


    End Sub
End Class
