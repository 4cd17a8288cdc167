Imports MyCtrlLibrary
Imports MyGridLibrary
Imports System.Data.OleDb
''' <summary>
''' Dialog that searches stock parts through MyFindPartsGrid1 and reports the outcome to its owner
''' by raising events instead of returning a DialogResult; the two text boxes start searches, and
''' the grid's events set the instruction label and trigger the raised events.
''' </summary>
Public Class dlgFindPart3
    ''' <summary>
    ''' SentFrom picks the wording in the match and no-match handlers; "frmSalesOrder" gets ESC-only
    ''' wording, and every other value gets the same wording as "ItemsMenu".
    ''' </summary>
    Public SentFrom As String
    Public vendnum As String
    Public vendname As String

    Public TimerIndexer As Integer = 0
    Public WithEvents FindPart As dlgFindPart3
    Public Partno As String
    Public Event usrSelectedPart(ByVal partno As String)
    Public Event usrBuggedOut(ByVal Bypass As Boolean)
    Public newpart As dlgNewPart
    Public Event usrPressedF1onGrid()
    Public Event usrPressedF1onBoxes()
    Public Event ExactMatch()
    Public Event NoMatch()

    Public Identical As Boolean

    ''' <summary>
    ''' When a part number is passed, it is copied into the part number box and an Enter keystroke
    ''' is queued with SendKeys, so the box's entry handling runs the search once the form takes
    ''' input, without the user typing.
    ''' </summary>
    Public Sub New(ByVal Sent_from As String, Optional ByVal vend_num As String = "", Optional ByVal vend_name As String = "", Optional ByVal part_no As String = "")
        MyBase.New()
        InitializeComponent()
        SentFrom = Sent_from
        vendnum = vend_num
        vendname = vend_name
        Partno = part_no
        If Partno <> Nothing Then txtPartNum.Text = Partno : SendKeys.Send("{ENTER}")
    End Sub

    ''' <summary>
    ''' Focus goes back to the part number box every time the form activates, including when the
    ''' modal dlgNewPart closes.
    ''' </summary>
    Private Sub dlgFindPart3_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtPartNum.Focus()
    End Sub

    ''' <summary>
    ''' Entry in the part number box searches the grid on the "partno" field with the typed text;
    ''' with AutoGenerateColumns off, the grid keeps only the five designer columns, bound through
    ''' their DataPropertyName values.
    ''' </summary>
    Private Sub txtPartNum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtPartNum.UsrEntry
        CONN.ConnectionString = ConnString
        MyFindPartsGrid1.AutoGenerateColumns = False
        MyFindPartsGrid1.setuppg("partno", txtPartNum.Text)

    End Sub

    ''' <summary>
    ''' All three escape paths, from either box or the grid, raise usrBuggedOut with Bypass False,
    ''' leaving the owner to close the dialog.
    ''' </summary>
    Private Sub txtPartNum_UsrEscape(ByVal Ctrl As Object) Handles txtPartNum.UsrEscape
        RaiseEvent usrBuggedOut(Bypass:=False)
    End Sub

    ''' <summary>
    ''' An exact match is reported to the owner at once, with no further keystroke needed.
    ''' </summary>
    Private Sub MyFindPartsGrid1_ExactMatch(ByVal partno As String) Handles MyFindPartsGrid1.ExactMatch
        RaiseEvent usrSelectedPart(partno:=partno)
        MyFindPartsGrid1.Focus()
    End Sub

    Private Sub MyFindPartsGrid1_UserSelect(ByVal er As String) Handles MyFindPartsGrid1.UserSelect
        RaiseEvent usrSelectedPart(partno:=er)

    End Sub

    ''' <summary>
    ''' F1 on the grid opens dlgNewPart modally with the same left edge, 155 pixels above this
    ''' dialog, passing Partno from the constructor rather than the current box text.
    ''' </summary>
    Private Sub MyFindPartsGrid1_UserPressedF1() Handles MyFindPartsGrid1.UserPressedF1
        newpart = New dlgNewPart("FindPart", "", "", Partno)
        newpart.Left = Me.Left
        newpart.Top = Me.Top - 155
        newpart.ShowDialog()
        newpart.Dispose()


    End Sub

    Private Sub MyFindPartsGrid1_UserEscape() Handles MyFindPartsGrid1.UserEscape
        RaiseEvent usrBuggedOut(Bypass:=False)
    End Sub


    ''' <summary>
    ''' Each match result shows the grid and sets instructions that depend on the caller.
    ''' </summary>
    Private Sub MyFindPartsGrid1_MatchesFound() Handles MyFindPartsGrid1.MatchesFound
        MyFindPartsGrid1.Visible = True
        Select Case SentFrom
            Case "frmSalesOrder"
                lblIns.Text = "Select from list using Dwn Arrow && Enter key, OR Press ESC to quit."
            Case "ItemsMenu"
                lblIns.Text = "Select from list using Dwn Arrow && Enter key, OR try using description."
            Case Else
                lblIns.Text = "Select from list using Dwn Arrow && Enter key, OR try using description."
        End Select
    End Sub

    Private Sub MyFindPartsGrid1_NoMatch() Handles MyFindPartsGrid1.NoMatch
        Select Case SentFrom
            Case "frmSalesOrder"
                lblIns.Text = "No matches found.  Press ESC to Quit."
            Case "ItemsMenu"
                lblIns.Text = "No matches found, try using description or ESC to Quit."
            Case Else
                lblIns.Text = "No matches found, try using description or ESC to Quit."
        End Select
    End Sub

    ''' <summary>
    ''' Entry in the description box runs the same search on the "partname" field.
    ''' </summary>
    Private Sub txtDescription_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtDescription.UsrEntry
        CONN.ConnectionString = ConnString
        MyFindPartsGrid1.AutoGenerateColumns = False
        MyFindPartsGrid1.setuppg("partname", txtDescription.Text)

    End Sub

    ''' <summary>
    ''' F1 in the description box is refused, and focus moves to the part number box, where F1 on
    ''' the grid creates a new part.
    ''' </summary>
    Private Sub txtDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDescription.KeyDown
        If e.KeyData = Keys.F1 Then MsgBox("Not allowed, moveing to part number field.") : txtPartNum.Focus()

    End Sub

    Private Sub txtDescription_UsrEscape(ByVal Ctrl As Object) Handles txtDescription.UsrEscape
        RaiseEvent usrBuggedOut(Bypass:=False)

    End Sub

    Private Sub txtPartNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPartNum.TextChanged

    End Sub


#Region "Event References & Handles"

    Private Sub FindPart_usrPressedF1onGrid() Handles FindPart.usrPressedF1onGrid
        MsgBox("GOT IT")

    End Sub

    Private Sub FindPart_usrSelectedPart(ByVal partno As String) Handles FindPart.usrSelectedPart

    End Sub

#End Region

End Class
