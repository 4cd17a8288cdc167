Imports System.Data.OleDb

''' <summary>
''' Lets the user pick a stock part and edit its itemlist row, one part or several in a row. When
''' the form is shown it opens a part finder as a modal dialog; picking a part sets Partno and calls
''' editsetup, which fills the shared DataSet and binds the row's columns to the form's controls.
''' Enter in each field moves focus on, and the margin and list price fields recompute each other.
''' SaveIt writes the bound row back through a command builder based on the same select query, so
''' editsetup must have loaded a row before any save.
''' </summary>
Public Class dlgEditPart
    Public TypeUse = "Edit", vendnum$, vendname$
    Private LclPartNum$, LclVendtype$, LclCalledBy$
    Dim CMD As New OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    Dim DS As New DataSet
    Dim SQpart$, SQ$
    Private WithEvents CmdBldr As New OleDbCommandBuilder
    Dim SysPartId As Long, VendType$
    Event UserEnterdNewPart(ByVal er As String)  'for vendor status
    Private WithEvents FindPart As dlgFindPart3
    Dim Reader As OleDbDataReader
    Dim Partno$
    Dim BSitems As BindingSource
    ''' <summary>
    ''' Activated runs each time the form gains focus, so in EditOnhand mode the on-hand box stays
    ''' editable after the finder closes.
    ''' </summary>
    Private Sub dlgEditPart_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If TypeUse = "EditOnhand" Then txtOnHand.ReadOnly = False
    End Sub

    Private Sub dlgEditPart_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' ShowDialog blocks until the finder closes, and usrSelectedPart loads the part during
        ' that time, so the focus call below lands on filled fields.
        FindPart = New dlgFindPart3("ItemsMenu", vendnum, vendname, LclPartNum)
        FindPart.Left = Me.Left
        FindPart.Top = Me.Top
        FindPart.Width = 390
        FindPart.MyFindPartsGrid1.Visible = False
        FindPart.Height = 245
        FindPart.ShowDialog()
        ' The on-hand box is opened here too: Mono raises no Activated when the finder closes.
        If TypeUse = "EditOnhand" Then txtOnHand.ReadOnly = False : txtOnHand.Focus() Else txtPartName.Focus()
    End Sub
    Private Sub FindPart_NoMatch() Handles FindPart.NoMatch
        MsgBox("No match to your entry. Press ESC or try by description.")
    End Sub
   
    Private Sub FindPart_usrBuggedOut(ByVal Bypass As Boolean) Handles FindPart.usrBuggedOut
        FindPart.Close()
        ' Ends this dialog and the menu under it as .NET's Close of a modal form does: Mono's Close
        ' does nothing to the menu, disabled under this dialog, and validates this dialog's blank boxes.
        Me.DialogResult = DialogResult.Cancel
        frmItemsMenu.DialogResult = DialogResult.Cancel ' so estimate Menu becomes active; so the 1-line won't trigger a delegate: dlgFindPart3.usrSelectedPart
    End Sub

    Private Sub FindPart_usrSelectedPart(ByVal er As String) Handles FindPart.usrSelectedPart
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Enabled = True
            End If
        Next
        ' Partno is the key for both the select in editsetup and the update command in SaveIt, so
        ' it has to be set before editsetup runs.
        Partno = er
        editsetup()
        FindPart.Close()
        txtPartName.Focus()
    End Sub
    Sub editsetup()
        ' Fill adds rows to the existing itemlist table, and the code below reads only Rows(0), so
        ' the table must be empty beforehand and at least one row must match Partno.
        Using conn As OleDbConnection = GetConnection()
            conn.Open()
            SQpart = "Select syspartid,partno,partname,lastcost,listprice,pricetype,vendnum,vendname," & _
                    "taxable,margin,unitmeas,stockitem,minimum,maximum,stdpak,multicolor,colorcode,onhand" & _
                    " from itemlist where partno = ?"
            Using adapter As OleDbDataAdapter = GetDataAdapter(SQpart, conn)
                adapter.SelectCommand.Parameters.AddWithValue("@partno", Partno)
                adapter.Fill(DS, "itemlist")
            End Using
        End Using
        BSitems = New BindingSource
        Bindpart()
        vendnum = DS.Tables("itemlist").Rows(0)("vendnum")
        ' By this point the binding has put pricetype into the combo. PERCENT makes the margin
        ' editable and the list price derived, FIXED does the reverse, and any other value leaves
        ' both boxes as they were.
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
        frmItemsMenu.btnExitIcon.Visible = False
    End Sub
    ''' <summary>
    ''' Handles Enter for the text fields, stepping focus through the fields in entry order; margin
    ''' and list price also recalculate each other here.
    ''' </summary>
    Private Sub txtPartNum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtLastCost.UsrEntry, _
                                                txtPartNum.UsrEntry, txtPartName.UsrEntry, txtUnitMeas.UsrEntry, _
                                                txtMin.UsrEntry, txtMax.UsrEntry, txtMargin.UsrEntry, txtListPrice.UsrEntry
        Dim Pct!
        Select Case Ctrl.name
            Case "txtPartNum"
                txtPartName.Focus()
            Case "txtPartName"
                txtUnitMeas.Focus()
            Case "txtUnitMeas"
                txtLastCost.Focus()
            Case "txtLastCost"
                cmbPriceType.Focus()
            Case "txtMargin"
                ' Margin is a fraction of the price, so price = cost / (1 - margin); for example
                ' 6.50 / (1 - .35) = 10.00. Format "#.00" drops the leading zero, so 0.5 shows as
                ' ".50".
                txtListPrice.Text = Format(CDbl(txtLastCost.Text) / (1 - CDbl(txtMargin.Text)), "#.00")
                txtMin.Focus()
            Case "txtListPrice"
                If cmbPriceType.Text = "FIXED" Then
                    ' Margin = (price - cost) / price; for example (10 - 6.50) / 10 = .35, shown
                    ' as ".35". Pct is a Single. With PERCENT the list price is read-only, so
                    ' margin is not recomputed.
                    Pct = ((CDbl(txtListPrice.Text) - CDbl(txtLastCost.Text)) / CDbl(txtListPrice.Text))
                    txtMargin.Text = Format(Pct, "#.00")
                End If
                txtMin.Focus()
            Case "txtMin"
                txtMax.Focus()
            Case "txtMax"
                btnSave.Focus()
        End Select
    End Sub

    Private Sub txtOnHand_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtOnHand.UsrEntry
        ' In EditOnhand mode, Enter in the on-hand box saves and reopens the finder for the next
        ' part.
        btnAnother.PerformClick()
    End Sub
    Private Sub cmbPriceType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPriceType.GotFocus
        ' An empty price type opens the list right away so a type gets picked before moving on.
        If cmbPriceType.Text = "" Then cmbPriceType.DroppedDown = True
    End Sub

    Private Sub cmbPriceType_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPriceType.DropDownClosed
        ' Copies the selected item into Text so the Select Case below sees the chosen value.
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

    Private Sub cmbPriceType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPriceType.KeyDown
        If e.KeyData = Keys.Enter Then
            Select Case cmbPriceType.Text
                Case "PERCENT"
                    txtMargin.Focus()
                Case "FIXED"
                    txtListPrice.Focus()
            End Select
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveIt()
        Me.Close()
    End Sub
    Private Sub SaveIt()
        ' colorcode has no bound control, so it is set straight on the row: the vendor number when
        ' multi colors is checked, otherwise an empty string.
        With DS.Tables("itemlist").Rows(0)
            .BeginEdit()
            .Item("colorcode") = If(chkMultiColors.Checked, vendnum, "")
            .EndEdit()
        End With
        Using conn As OleDbConnection = GetConnection()
            conn.Open()
            ' Rebuilds an adapter from the same SQpart select and Partno parameter so the
            ' OleDbCommandBuilder can derive update commands for the changed rows in itemlist.
            Using selectCmd As OleDbCommand = GetCommand(SQpart, conn)
                selectCmd.Parameters.AddWithValue("@partno", Partno)
                Using adapter As New OleDbDataAdapter(selectCmd)
                    Dim cmdbuildr As New OleDbCommandBuilder(adapter)
                    Dim updatedRecordCount As Integer = adapter.Update(DS.Tables("itemlist"))
                End Using
            End Using
        End Using
    End Sub

    Private Sub btnExitIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Closes the finder too, in case it is still open, before closing the form.
        If FindPart IsNot Nothing Then FindPart.Close()
        Me.Close()
    End Sub
    Private Sub btnAnother_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnother.Click
        SaveIt()
        ' Bindings are cleared before the text is blanked, so the empty values are not written
        ' back into the row that was just saved.
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.DataBindings.Clear()
                ctrl.Text = ""
            End If
            If TypeOf ctrl Is CheckBox Then
                ctrl.DataBindings.Clear()
            End If
        Next
        ' Emptying the table makes the next part's Fill land in Rows(0), which editsetup and
        ' SaveIt both depend on.
        DS.Tables("itemlist").Rows.Clear() ' to prevent it from saving childemlyrec=1
        ' Reruns the Shown logic to open the finder again for the next part.
        dlgEditPart_Shown(Nothing, Nothing)
    End Sub
    Sub Bindpart()
        ' DataSet table lookup ignores case when only one table matches, so "ITEMLIST" finds the
        ' "itemlist" table filled by editsetup.
        If DS.Tables.Contains("ITEMLIST") AndAlso DS.Tables("ITEMLIST").Columns.Contains("vendnum") Then
            BSitems = New BindingSource
            BSitems.DataSource = DS.Tables("ITEMLIST")
            txtVendNum.DataBindings.Clear()
            ' With OnPropertyChanged, each change to a control's text goes into the row straight
            ' away, so SaveIt sees the edits without an explicit EndEdit on the BindingSource.
            txtVendNum.DataBindings.Add("Text", BSitems, "vendnum", True, DataSourceUpdateMode.OnPropertyChanged)
            txtVendName.DataBindings.Clear()
            txtVendName.DataBindings.Add("Text", BSitems, "vendname", True, DataSourceUpdateMode.OnPropertyChanged)
            txtPartNum.DataBindings.Clear()
            txtPartNum.DataBindings.Add("Text", BSitems, "partno", True, DataSourceUpdateMode.OnPropertyChanged)
            txtPartName.DataBindings.Clear()
            txtPartName.DataBindings.Add("Text", BSitems, "partname", True, DataSourceUpdateMode.OnPropertyChanged)
            txtUnitMeas.DataBindings.Clear()
            txtUnitMeas.DataBindings.Add("Text", BSitems, "unitmeas", True, DataSourceUpdateMode.OnPropertyChanged)

            txtLastCost.DataBindings.Clear()
            txtLastCost.DataBindings.Add("Text", BSitems, "lastcost", True, DataSourceUpdateMode.OnPropertyChanged)
            txtMargin.DataBindings.Clear()
            txtMargin.DataBindings.Add("Text", BSitems, "margin", True, DataSourceUpdateMode.OnPropertyChanged)
            chkTaxable.DataBindings.Clear()
            chkTaxable.DataBindings.Add("Checked", BSitems, "taxable", True, DataSourceUpdateMode.OnPropertyChanged)
            cmbPriceType.DataBindings.Clear()
            cmbPriceType.DataBindings.Add("text", BSitems, "pricetype", True, DataSourceUpdateMode.OnPropertyChanged)
            txtListPrice.DataBindings.Clear()
            txtListPrice.DataBindings.Add("Text", BSitems, "listprice", True, DataSourceUpdateMode.OnPropertyChanged)

            txtMin.DataBindings.Clear()
            txtMin.DataBindings.Add("Text", BSitems, "minimum", True, DataSourceUpdateMode.OnPropertyChanged)
            txtMax.DataBindings.Clear()
            txtMax.DataBindings.Add("Text", BSitems, "maximum", True, DataSourceUpdateMode.OnPropertyChanged)
            chkMultiColors.DataBindings.Clear()
            chkMultiColors.DataBindings.Add("Checked", BSitems, "multicolor", True, DataSourceUpdateMode.OnPropertyChanged)
            chkStockItem.DataBindings.Clear()
            chkStockItem.DataBindings.Add("Checked", BSitems, "stockitem", True, DataSourceUpdateMode.OnPropertyChanged)
            txtOnHand.DataBindings.Clear()
            txtOnHand.DataBindings.Add("Text", BSitems, "onhand", True, DataSourceUpdateMode.OnPropertyChanged)
            ' Cost and list price are shown as currency with 2 decimals, and DBNull is shown as 0.
            ' These values are set after binding, so they also flow back into the row.
            txtLastCost.Text = FormatCurrency(If(DS.Tables("ITEMLIST").Rows(0).Item("lastcost") Is DBNull.Value, "0", DS.Tables("ITEMLIST").Rows(0).Item("lastcost").ToString), 2)
            txtListPrice.Text = FormatCurrency(If(DS.Tables("ITEMLIST").Rows(0).Item("listprice") Is DBNull.Value, "0", DS.Tables("ITEMLIST").Rows(0).Item("listprice").ToString), 2)
        Else
            MsgBox("ITEMLIST table or vendnum column not found")
        End If
    End Sub
    Private Sub txtLastCost_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
                                            Handles txtLastCost.Validating, txtMax.Validating, txtMin.Validating, txtMargin.Validating
        ' Leaving cost, min, max or margin reformats the list price. Non-numeric text cancels
        ' validation, which keeps focus in that box.
        txtListPrice.Text = FormatCurrency(txtListPrice.Text, 2)
        If Not IsNumeric(sender.text) Then
            e.Cancel = True
        End If
    End Sub

End Class
