Imports System.Data.OleDb
''' <summary>
''' Holds the state for entering one part row at a time. SysPartId, the DataSet DS and SQITEM are
''' shared by the vendor pick, the save and the exit handlers, so the select text and table name
''' must stay the same across them.
''' </summary>
Public Class dlgNewPart
    Public vendnum As String
    Public vendname As String
    Public LclPartNum As String
    Private LclVendtype As String

    ''' <summary>
    ''' Caller tag that the constructor, Shown and btnExit_Click switch on to choose focus, whether
    ''' a vendor lookup opens and how the dialog closes.
    ''' </summary>
    Public LclCalledBy As String
    Dim CMD As New OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    Dim DS As New DataSet
    Dim SQnewpart As String, SQ As String
    Private WithEvents CmdBldr As New OleDbCommandBuilder
    'These two events are used to send values back to the calling form
    Public Event usrWantsOut()
    Private Reader As OleDbDataReader

    ''' <summary>
    ''' Row key used in the itemlist select and delete; a vendor pick sets it to the new stub row's
    ''' key, and a save or an extra part resets it to 0.
    ''' </summary>
    Dim SysPartId As Integer
    Public Event UserEnterdNewPart(ByVal er As String)
    Private WithEvents identityCmd As OleDb.OleDbCommand
    ''' <summary>
    ''' Declared WithEvents so its UserSelect and UserEscape events reach the handlers below; Shown
    ''' creates it for every caller except frmPartReceipts.
    ''' </summary>
    Private WithEvents FindVend As dlgFindVend
    Dim BypassValidate As Boolean = False
    Dim sv As String
    ''' <summary>
    ''' Select text kept after the vendor pick so btnSave_Click can hand the same query to a command
    ''' builder to produce the update commands.
    ''' </summary>
    Dim SQITEM As String
    Dim BSitem As New BindingSource
    Dim arg As New System.EventArgs
    ''' <summary>
    ''' Copies the caller's part and vendor into both the text boxes and the public fields, then
    ''' picks the starting box. FindPart and frmPartReceipts already supply a part number, so the
    ''' description box takes focus; frmItemsMenu starts on the part number.
    ''' </summary>
    Public Sub New(ByVal CalledBy As String, Optional ByVal vend_num As String = "", Optional ByVal vend_name As String = "", Optional ByVal Part As String = "")

        ' This call is required by the designer.
        InitializeComponent()
        Me.LclCalledBy = CalledBy
        LclPartNum = Part
        txtPartNum.Text = LclPartNum
        txtVendNum.Text = vend_num
        txtVendName.Text = vend_name
        vendnum = vend_num
        vendname = vend_name
        Select Case LclCalledBy
            Case "FindPart", "frmPartReceipts"
                txtPartNum.Text = LclPartNum
                txtPartName.Focus()
                txtPartName.Enabled = True
                txtPartName.Select()
            Case "frmItemsMenu"
                txtPartNum.Focus()
                txtPartNum.Enabled = True
                txtPartNum.Select()
        End Select

    End Sub
    ''' <summary>
    ''' Runs after the form is visible. For frmPartReceipts the receipt's vendor starts the new row
    ''' and the part number is refilled; every other caller gets a modal vendor finder positioned
    ''' over this dialog.
    ''' </summary>
    Private Sub dlgNewPart_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Select Case LclCalledBy
            Case "frmPartReceipts"
                FindVend_UserSelect(vendnum, vendname, "")
                txtPartNum.Text = LclPartNum
                txtPartNum.Focus()
            Case Else
                txtPartNum.Focus()
                FindVend = New dlgFindVend("VENDOR")
                FindVend.Label1.Text = "Enter characters from the preferred Vendor's name"
                FindVend.Left = Me.Left
                FindVend.Top = Me.Top
                FindVend.Height = 195
                ' Blocks until the finder raises UserSelect or UserEscape, so the itemlist row is
                ' already loaded and bound when Taxable is checked on the next line.
                FindVend.ShowDialog()
                chkTaxable.Checked = True
        End Select
    End Sub
    ''' <summary>
    ''' Enables every TextBox and ComboBox directly on the form, records the vendor and inserts a
    ''' stub itemlist row holding only the vendor number and name. SysPartId takes that row's new
    ''' key, and ITEMLIST is reloaded with that one row, bound to the controls, with an edit opened
    ''' on row 0.
    ''' </summary>
    Private Sub FindVend_UserSelect(ByVal vend_num, ByVal vend_name, ByVal vendtype) Handles FindVend.UserSelect
        Dim ctl
        For Each ctl In Me.Controls
            If TypeOf ctl Is TextBox Or TypeOf ctl Is ComboBox Then
                ctl.Enabled = True
            End If
        Next
        If FindVend IsNot Nothing Then FindVend.Close()
        txtVendNum.Text = vend_num
        vendnum = vend_num
        vendname = vend_name
        txtVendName.Text = vend_name
        SysPartId = 0
        ' Drops the old table so the Fill below builds a fresh ITEMLIST instead of merging rows
        ' into the previous one.
        If DS.Tables.Contains("itemlist") = True Then
            DS.Tables.Remove("itemlist")
        End If
        Using cn As OleDb.OleDbConnection = GetConnection()
            cn.Open()
            SQ = "insert into itemlist (vendnum,vendname)values(?,?)"
            Using CMD As OleDb.OleDbCommand = GetCommand(SQ, cn)
                CMD.Parameters.AddWithValue("?", vendnum)
                CMD.Parameters.AddWithValue("?", vendname)
                CMD.CommandText = SQ
                CMD.ExecuteNonQuery()
            End Using
            ' The new row's key, read on the connection that inserted it.
            Using CMD As OleDb.OleDbCommand = GetCommand("SELECT @@IDENTITY", cn)
                SysPartId = CMD.ExecuteScalar()
            End Using
        End Using

        Using cn As OleDb.OleDbConnection = GetConnection()
            cn.Open()
            SQITEM = "Select syspartid,VendNum,Vendname,PartNo,PartName,LastCost,ListPrice,Taxable,PriceType,Margin,UnitMeas,StockItem, "
            SQITEM += "Minimum,Maximum,StdPak,MultiColor,ColorCode"
            SQITEM += " FROM itemlist where syspartid = " & SysPartId
            Using da As OleDb.OleDbDataAdapter = GetDataAdapter(SQITEM, cn)
                da.Fill(DS, "ITEMLIST")
            End Using
            BindItem()
            Dim r As DataRow = DS.Tables("ITEMLIST").Rows(0)
            ' Opens an edit that btnSave_Click closes with EndEdit before calling Update.
            r.BeginEdit()
            txtPartNum.Focus()
        End Using

    End Sub
    ''' <summary>
    ''' Points BSitem at ITEMLIST and rebinds every entry control to its column. Each Clear comes
    ''' first because adding a second Text or Checked binding to the same control throws.
    ''' OnPropertyChanged writes each keystroke straight into the row.
    ''' </summary>
    Private Sub BindItem()
        BSitem.DataSource = DS.Tables("ITEMLIST")
        txtVendNum.DataBindings.Clear()
        txtVendNum.DataBindings.Add("Text", BSitem, "vendnum", True, DataSourceUpdateMode.OnPropertyChanged)
        txtVendName.DataBindings.Clear()
        txtVendName.DataBindings.Add("Text", BSitem, "vendname", True, DataSourceUpdateMode.OnPropertyChanged)

        txtPartNum.DataBindings.Clear()
        txtPartNum.DataBindings.Add("Text", BSitem, "PartNo", True, DataSourceUpdateMode.OnPropertyChanged)
        txtPartName.DataBindings.Clear()
        txtPartName.DataBindings.Add("Text", BSitem, "PartName", True, DataSourceUpdateMode.OnPropertyChanged)
        txtLastCost.DataBindings.Clear()
        txtLastCost.DataBindings.Add("Text", BSitem, "LastCost", True, DataSourceUpdateMode.OnPropertyChanged)
        txtMargin.DataBindings.Clear()
        txtMargin.DataBindings.Add("Text", BSitem, "Margin", True, DataSourceUpdateMode.OnPropertyChanged)
        txtListPrice.DataBindings.Clear()
        txtListPrice.DataBindings.Add("Text", BSitem, "ListPrice", True, DataSourceUpdateMode.OnPropertyChanged)
        txtUnitMeas.DataBindings.Clear()
        txtUnitMeas.DataBindings.Add("Text", BSitem, "UnitMeas", True, DataSourceUpdateMode.OnPropertyChanged)
        cmbPriceType.DataBindings.Clear()
        cmbPriceType.DataBindings.Add("Text", BSitem, "PriceType", True, DataSourceUpdateMode.OnPropertyChanged)
        txtMin.DataBindings.Clear()
        txtMin.DataBindings.Add("Text", BSitem, "minimum", True, DataSourceUpdateMode.OnPropertyChanged)
        txtMax.DataBindings.Clear()
        txtMax.DataBindings.Add("Text", BSitem, "maximum", True, DataSourceUpdateMode.OnPropertyChanged)
        txtStdPak.DataBindings.Clear()
        txtStdPak.DataBindings.Add("Text", BSitem, "stdpak", True, DataSourceUpdateMode.OnPropertyChanged)
        chkMultipleColors.DataBindings.Clear()
        chkMultipleColors.DataBindings.Add("Checked", BSitem, "multicolor", True, DataSourceUpdateMode.OnPropertyChanged)

        chkTaxable.DataBindings.Clear()
        chkTaxable.DataBindings.Add("Checked", BSitem, "Taxable", True, DataSourceUpdateMode.OnPropertyChanged)
        chkStockItem.DataBindings.Clear()
        chkStockItem.DataBindings.Add("Checked", BSitem, "stockitem", True, DataSourceUpdateMode.OnPropertyChanged)

    End Sub
    ''' <summary>
    ''' If the user backs out of the vendor search, this dialog closes as well, before any row has
    ''' been inserted.
    ''' </summary>
    Private Sub FindVend_UserEscape() Handles FindVend.UserEscape
        FindVend.Close()
        Me.Close()
    End Sub
    Private Sub txtPartNum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtPartNum.UsrEntry, txtUnitMeas.UsrEntry,
        txtPartName.UsrEntry, txtLastCost.UsrEntry, txtMargin.UsrEntry,
        txtListPrice.UsrEntry,
        txtMin.UsrEntry, txtMax.Usrentry, txtStdPak.Usrentry
        'DESCRIPTION: This sub will move the focus to the next control
        'after the user hits enter
        Dim Answer As MsgBoxResult
        Dim LclCalc As Decimal
        ' Routes on the control's name and moves focus to the next entry box, doing the checks and
        ' pricing math along the way.
        Select Case Ctrl.name
            Case "txtPartNum"
                ' For a part number that already exists, Yes moves that part to the current vendor
                ' and goes through the exit path; No leaves focus on the part number.
                If IsInDb(txtPartNum.Text) = True Then
                    sv = "This part is already in the database.  Would you like to change the preferred vendor to the one you just entered?"
                    Answer = MsgBox(sv, MsgBoxStyle.YesNo)
                    If Answer = MsgBoxResult.Yes Then
                        'update itempurch with new vendor
                        Using cn As OleDb.OleDbConnection = GetConnection()
                            cn.Open()
                            SQ = "update itemlist set vendnum = ? where partno = ?"
                            Using CMD As OleDb.OleDbCommand = GetCommand(SQ, cn)
                                CMD.Parameters.AddWithValue("?", If(vendnum, ""))
                                CMD.Parameters.AddWithValue("?", If(txtPartNum.Text, ""))
                                CMD.CommandText = SQ
                                CMD.ExecuteNonQuery()
                            End Using
                        End Using
                        btnExit_Click(Nothing, Nothing)
                    Else
                        Exit Sub
                    End If
                Else
                    txtPartName.Focus()
                End If
            Case "txtPartName"
                txtUnitMeas.Focus()
            Case "txtUnitMeas"
                txtLastCost.Focus()
            Case "txtLastCost"
                cmbPriceType.Focus()
            Case "txtMargin"
                If cmbPriceType.Text = "PERCENT" Then
                    ' With PERCENT, the list price is cost divided by one minus the margin, e.g.
                    ' cost 6.50 and margin .35 give 6.50 / 0.65 = 10.00. CDbl throws on empty cost
                    ' or margin text.
                    LclCalc = Format(CDbl(txtLastCost.Text) / (1 - CDbl(txtMargin.Text)), "#.00")
                    txtListPrice.Text = LclCalc
                End If
                txtListPrice.Focus()
            Case "txtListPrice"
                If cmbPriceType.Text = "FIXED" Then
                    ' With FIXED, the margin is derived from the prices, e.g. list 10 and cost
                    ' 6.50 give (10 - 6.5) / 10 = .35, shown as ".35".
                    LclCalc = (CDbl(txtListPrice.Text) - CDbl(txtLastCost.Text)) / CDbl(txtListPrice.Text)
                    txtMargin.Text = Format(LclCalc, "#.00")
                    txtMargin.Focus()
                    ' Sends an Enter keystroke to txtMargin before focus moves on to txtMin.
                    SendKeys.SendWait("{ENTER}")
                    txtMin.Focus()
                Else
                    txtMin.Focus()
                End If

            Case "txtMin"
                txtMax.Focus()
            Case "txtMax"
                txtStdPak.Focus()
            Case "txtStdPak"
                btnSave.Focus()
        End Select
    End Sub
    Private Sub cmbPriceType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPriceType.GotFocus
        ' An empty price type opens the list at once, so the user must pick FIXED or PERCENT
        ' before going on.
        If cmbPriceType.Text = "" Then cmbPriceType.DroppedDown = True
    End Sub
    Private Sub cmbPriceType_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPriceType.DropDownClosed
        ' Copies the picked item into Text so the binding and the Select below see it. PERCENT
        ' makes the margin editable and the list price computed; FIXED does the reverse.
        cmbPriceType.Text = cmbPriceType.SelectedItem
        Select Case cmbPriceType.Text
            Case "PERCENT"
                txtMargin.ReadOnly = False
                txtListPrice.ReadOnly = True
                txtMargin.Focus()
            Case "FIXED"
                txtMargin.ReadOnly = True
                txtListPrice.ReadOnly = False
                txtListPrice.Focus()
        End Select
    End Sub
    ''' <summary>
    ''' Lets Enter on an already chosen price type jump to the box that price type edits.
    ''' </summary>
    Private Sub cmbPriceType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPriceType.KeyDown
        If e.KeyData = Keys.Return Then
            Select Case cmbPriceType.Text
                Case "PERCENT"
                    txtMargin.Focus()
                Case "FIXED"
                    txtListPrice.Focus()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Commits the open edit and lets an OleDbCommandBuilder, built on the same SQITEM select, push
    ''' the changes in ITEMLIST to the database. The lookup "itemlist" finds ITEMLIST because
    ''' DataSet table names match without case when only one table fits. Errors are shown rather
    ''' than thrown, and the button swap still happens, so the user can go on to another part.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim r As DataRow = DS.Tables("ITEMLIST").Rows(0)
        r.EndEdit()
        DS.Tables("ITEMLIST").Rows(0).EndEdit()
        Using Cn As OleDb.OleDbConnection = GetConnection()
            Cn.Open()
            Using CMD As OleDb.OleDbCommand = GetCommand(SQITEM, Cn)
                Using Da As New OleDb.OleDbDataAdapter(CMD)
                    Dim cmdbld As New OleDb.OleDbCommandBuilder(Da)
                    Try
                        Da.Update(DS.Tables("itemlist"))
                    Catch ex As Exception
                        MsgBox("Failed to update: " & ex.Message)
                    End Try
                End Using
            End Using
        End Using
        SysPartId = 0
        btnAnotherPart.Visible = True
        btnSave.Visible = False
    End Sub
    ''' <summary>
    ''' Mono's Close validates every child, and the unit and number boxes cancel validation while
    ''' empty, so Exit before a part was filled in left the dialog open; .NET's Close validates only
    ''' the active control, and so does this.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function
    ''' <summary>
    ''' Deletes the itemlist rows whose syspartid equals SysPartId, then closes according to the
    ''' caller. For frmSalesOrder, FindPart and frmItemsMenu it first raises UserEnterdNewPart with
    ''' the part number the box holds.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Using cn As OleDb.OleDbConnection = GetConnection()
            cn.Open()
            SQ = "delete from itemlist where syspartid = " & SysPartId
            Using CMD As OleDb.OleDbCommand = GetCommand(SQ, cn)
                CMD.CommandText = SQ
                CMD.ExecuteNonQuery()
            End Using
        End Using

        Select Case LclCalledBy
            Case "frmPartReceipts"
                frmPartReceipts.PartNo = ""
                Me.Close()
            Case "frmSalesOrder", "FindPart"
                FindVend.Close()
                RaiseEvent UserEnterdNewPart(txtPartNum.Text)
                Me.Close()
            Case "frmItemsMenu"
                FindVend.Close()
                RaiseEvent UserEnterdNewPart(txtPartNum.Text)
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Forwards to btnExit_Click with the shared empty arg.
    ''' </summary>
    Private Sub btnExitIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnExit_Click(Me, arg)
    End Sub
    ''' <summary>
    ''' Writes 1 or 0 into the stockitem column of row 0, so ITEMLIST must already be loaded when
    ''' this runs.
    ''' </summary>
    Private Sub chkStockItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStockItem.CheckedChanged
        'marks the item as a stockted item if it checked or set to 
        'non-stocked if the item is not 
        If chkStockItem.Checked = True Then
            DS.Tables("ITEMLIST").Rows(0)("stockitem") = 1
        Else
            DS.Tables("ITEMLIST").Rows(0)("stockitem") = 0
            txtUnitMeas.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Cancelling keeps focus in the unit box until a unit is typed.
    ''' </summary>
    Private Sub txtUnitMeas_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtUnitMeas.Validating

        If txtUnitMeas.Text = Nothing Then
            e.Cancel = True
        End If
        If txtUnitMeas.Text = "" Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Returns True when any itemlist row has this part number and False otherwise. A Nothing part
    ''' number is sent as an empty string.
    ''' </summary>
    Private Function IsInDb(ByVal partno As String) As Boolean
        Using cn As OleDb.OleDbConnection = GetConnection()
            cn.Open()
            SQ = "select * from itemlist where partno = ?"
            Using cmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                cmd.Parameters.AddWithValue("?", If(partno, ""))
                Using r As OleDb.OleDbDataReader = cmd.ExecuteReader
                    If r.Read = True Then
                        Return True
                    ElseIf r.Read = False Then
                        Return False
                    End If
                End Using
            End Using
        End Using

    End Function
    ''' <summary>
    ''' Shared by all the numeric boxes; a non-numeric entry, including an empty one, cancels
    ''' validation and holds focus in that box.
    ''' </summary>
    Private Sub txtLastCost_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtLastCost.Validating, txtMin.Validating, txtMargin.Validating, txtMax.Validating, txtListPrice.Validating
        ' checks to see that the quantitys entered are numeric 
        If IsNumeric(sender.text) = False Then e.Cancel = True
    End Sub
    Private Sub btnAnotherPart_Click(sender As System.Object, e As System.EventArgs) Handles btnAnotherPart.Click
        'repeatedly activated when user is entering a batch of parts from the same vendor
        SysPartId = 0
        ' Reuses the vendor-pick handler with the stored vendor, which inserts and loads a new
        ' stub row for the next part. The boxes are then cleared, with the unit defaulting to
        ' EACH, and Save is shown again.
        FindVend_UserSelect(vendnum, vendname, "Supplier")
        txtPartNum.Text = ""
        txtPartName.Text = ""
        txtUnitMeas.Text = "EACH"
        txtLastCost.Text = ""
        cmbPriceType.Text = ""
        txtListPrice.Text = ""
        txtMargin.Text = ""
        txtMin.Text = ""
        txtMax.Text = ""
        txtStdPak.Text = ""
        btnAnotherPart.Visible = False
        btnSave.Visible = True
    End Sub
End Class
