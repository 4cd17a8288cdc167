''' <summary>
''' Runs a part-number search as soon as it is built and reports the user's choice to its owner
''' through events. The constructor stores the vendor and part number, then hands the part number to
''' the grid's setuppg with the "partno" field. The grid answers with MatchesFound or NoMatch, which
''' set the hint label, and with UserSelect, UserEscape or UserPressedF1. A grid pick and a part
''' entered in dlgNewPart are both raised as usrSelectedPart, so the owner handles them alike.
''' </summary>
Public Class dlgFindPart2
    'SEARCHBOX STUFF
    Public Event usrSelectedPart(ByVal er As String)     '<-SEND pn_entry back
    Public Event usrEscapedTxtBoxes()   '<- SENT when escape is pressed to clost grid and return to txtbox  
    Public Event usrEscapedGrid()       '<- SENT when escape is pressed to not close grid and return to txtbox
    Public Event NoMatch()              '<- SENT if NO matches are found at any point while typing
    Public Event MatchesFound()         '<- SENT when first match is found after being in NoMatch condition
    '======================================================================
    'VARIABLES
    '======================================================================
    Public WithEvents NewPart As dlgNewPart
    Public Event UserPressedF1()
    Public vendnum As String
    Public vendname As String
    'SEARCHBOX STUFF
    '======================================================================
    'FUNCTIONS AND SUBS 
    '======================================================================
    Public Sub New(ByVal vend_num As String, ByVal vend_name As String, ByVal part_no As String)
        InitializeComponent()

        'initialize variables and kick off
        partno = part_no
        vendnum = vend_num
        vendname = vend_name

        ' The fields are set first because the search and any later F1 read partno, vendnum and
        ' vendname.
        Call txtFindpart_UsrEntry(Nothing, Nothing)
    End Sub
    Public partno
    Private Sub txtFindpart_UsrEntry(ByVal Ctrl As Object, ByVal er As String)
        MyFindPartsGrid1.setuppg("partno", partno)
    End Sub
    Private Sub MyFindPartsGrid1_MatchesFound() Handles MyFindPartsGrid1.MatchesFound


        sv = "Use Dwn Arrow/Enter to select item from list, or press F1 to post your entry as NEW part, or press ESC to try another part number."

        Me.lblIns2.Text = sv

    End Sub
    ''' <summary>
    ''' sv holds only the latest hint, and each handler overwrites it before copying it to the
    ''' label.
    ''' </summary>
    Dim sv As String
    Private Sub MyFindPartsGrid1_NoMatch() Handles MyFindPartsGrid1.NoMatch


        sv = "No matches to your entry.  Press F1 to post your entry as NEW part or press ESC to try another part number."

        Me.lblIns2.Text = sv
    End Sub
    Private Sub MyFindPartsGrid1_UserEscape() Handles MyFindPartsGrid1.UserEscape
        RaiseEvent usrEscapedGrid()
    End Sub
    Private Sub MyFindPartsGrid1_UserPressedF1() Handles MyFindPartsGrid1.UserPressedF1
        ' The new-part dialog opens at this form's top-left corner with the stored vendor and the
        ' part number first searched, not any row picked in the grid.
        NewPart = New dlgNewPart("frmPartReceipts", vendnum, vendname, partno)
        NewPart.Left = Me.Left
        NewPart.Top = Me.Top
        NewPart.ShowDialog()
        NewPart.Dispose()
    End Sub
    Private Sub NewPart_UserEnterdNewPart(ByVal er As String) Handles NewPart.UserEnterdNewPart
        RaiseEvent usrSelectedPart(er)
    End Sub
    Private Sub MyFindPartsGrid1_UserSelect(ByVal er As String) Handles MyFindPartsGrid1.UserSelect
        RaiseEvent usrSelectedPart(er)
    End Sub
    Private Sub txtPartNum_UsrEscape(ByVal Ctrl As Object)
        RaiseEvent usrEscapedTxtBoxes()
    End Sub
End Class
