Imports MyCtrlLibrary
Imports MyGridLibrary
Imports Microsoft.VisualBasic


Public Class dlgFindPart

    ''' <summary>
    ''' Selects the hint text shown in lblIns: "frmSalesOrder" and "ItemsMenu" get their own hints,
    ''' and any other value clears the label.
    ''' </summary>
    Public SentFrom As String
    Public vendnum As String
    Public vendname As String
    Public FindPart As dlgFindPart
    Public Partno As String

#Region " Custom Events "

    Public Event usrSelectedPart(ByVal partno As String)
    Public Event usrBuggedOut(ByVal Bypass As Boolean)
    Public Event usrPressedF1onGrid()
    Public Event usrPressedF1onBoxes()
    Public Event MatchFound()
    Public Event NoMatch()
#End Region
    Public WithEvents newpart As dlgNewPart
#Region " Constructor "

    ''' <summary>
    ''' If a part number is passed, the constructor fills the box and queues an Enter keystroke so a
    ''' search runs without typing. VB treats Nothing as an empty string here, so the default ""
    ''' skips this step.
    ''' </summary>
    Public Sub New(ByVal Sent_from As String, Optional ByVal vend_num As String = "", Optional ByVal vend_name As String = "", Optional ByVal part_no As String = "")

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        SentFrom = Sent_from
        vendnum = vend_num
        vendname = vend_name
        Partno = part_no
        If Partno <> Nothing Then
            txtPartNum.Text = Partno
            SendKeys.Send("{ENTER}")
        End If

    End Sub
#End Region
#Region " Form Functions "

    ''' <summary>
    ''' Puts focus back in the part box every time the dialog is activated, including after the
    ''' modal new-part dialog closes, so typing resumes there.
    ''' </summary>
    Private Sub dlgFindPart_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtPartNum.Focus()
    End Sub

    Private Sub txtPartNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPartNum.KeyPress
    End Sub

    ''' <summary>
    ''' Sets the shared CONN connection string before the grid runs its query. Turning off
    ''' AutoGenerateColumns keeps only the designer columns, which bind by DataPropertyName. The
    ''' search uses the "partno" field and the text as typed.
    ''' </summary>
    Private Sub txtPartNum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtPartNum.UsrEntry
        CONN.ConnectionString = ConnString
        MyFindPartsGrid1.AutoGenerateColumns = False
        MyFindPartsGrid1.setuppg("partno", txtPartNum.Text)
    End Sub


    ''' <summary>
    ''' Opens the new-part dialog modally, aligned left with this dialog and 155 pixels above its
    ''' top. It passes the part number given to the constructor, not the current box text.
    ''' </summary>
    Private Sub txtPartNum_UsrPressF1(ByVal Ctrl As Object) Handles txtPartNum.UsrPressF1
        newpart = New dlgNewPart("FindPart", "", "", Partno)
        newpart.Left = Me.Left
        newpart.Top = Me.Top - 155
        newpart.ShowDialog()
        newpart.Dispose()
    End Sub

    ''' <summary>
    ''' Only raises the event and does not close this dialog, so the subscriber must close or hide
    ''' it.
    ''' </summary>
    Private Sub txtPartNum_UsrEscape(ByVal Ctrl As Object) Handles txtPartNum.UsrEscape
        RaiseEvent usrBuggedOut(False)
    End Sub

#End Region
#Region "Grid Functions"


    ''' <summary>
    ''' Passes the grid's chosen part string straight to the caller.
    ''' </summary>
    Private Sub MyFindPartsGrid1_UserSelect(ByVal er As String) Handles MyFindPartsGrid1.UserSelect
        RaiseEvent usrSelectedPart(er)
    End Sub

    Private Sub MyFindPartsGrid1_UserPressedF1() Handles MyFindPartsGrid1.UserPressedF1
        newpart = New dlgNewPart("FindPart", "", "", Partno)
        newpart.Left = Me.Left
        newpart.Top = Me.Top - 155
        newpart.ShowDialog()
        newpart.Dispose()
    End Sub

    Private Sub MyFindPartsGrid1_UserEscape() Handles MyFindPartsGrid1.UserEscape
        RaiseEvent usrBuggedOut(False)
    End Sub

    Private Sub MyFindPartsGrid1_MatchesFound() Handles MyFindPartsGrid1.MatchesFound
        Select Case SentFrom
            Case "frmSalesOrder"
                lblIns.Text = "Select using Dwn Arrow && Enter key, OR Press ESC to quit, OR F1 to create new part."

            Case "ItemsMenu"
                lblIns.Text = "Select from list using Dwn Arrow && Enter key, OR try using description."
            Case Else
                lblIns.Text = ""
        End Select
    End Sub

    Private Sub MyFindPartsGrid1_NoMatch() Handles MyFindPartsGrid1.NoMatch
        Select Case SentFrom
            Case "frmSalesOrder"
                lblIns.Text = "No matches found.  Press ESC to Quit OR F1 to create new part."
            Case "ItemsMenu"
                lblIns.Text = "No matches found, try using description or ESC to Quit."
            Case Else
                lblIns.Text = ""
        End Select
    End Sub

#End Region
#Region "Showform functions"
    ''' <summary>
    ''' Reports a newly created part through the same event as a grid choice, so the caller handles
    ''' both the same way.
    ''' </summary>
    Private Sub newpart_UserEnterdNewPart(ByVal er As String) Handles newpart.UserEnterdNewPart
        RaiseEvent usrSelectedPart(er)
    End Sub
#End Region

    Public TimerIndexer As Integer = 0
   
    Public Identical As Boolean
End Class
