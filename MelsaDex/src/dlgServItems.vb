Imports System.Data.OleDb
''' <summary>
''' Lets the user pick, edit, delete or add SERVICE rows in the itemlist table, through one shared
''' OleDb command, data adapter and DataSet. The radio buttons set EditType, which every later
''' handler branches on. In EDIT mode, pressing Enter in the search box fills the ITEMLIST table and
''' shows it in the grid. Picking a grid row swaps that table for a one-row ONEITEM table and copies
''' its values into the text boxes. Save then writes the edited ONEITEM row back through a command
''' builder, or inserts a new row built from the text boxes, and closes the dialog.
''' </summary>
Public Class dlgServItems
    ''' <summary>
    ''' Holds the SQL text for whichever handler ran last; each handler rebuilds it before use.
    ''' </summary>
    Dim SQ As String
    Dim ItemType As String
    ''' <summary>
    ''' Is "NEW" or "EDIT" once a radio button is checked, and is empty before that, so Save only
    ''' checks the price and then closes without writing.
    ''' </summary>
    Dim EditType As String
    ''' <summary>
    ''' Shared by every handler, so each one clears its positional parameters before reusing it.
    ''' </summary>
    Dim CMD As New OleDb.OleDbCommand
    Dim WithEvents DA As New OleDb.OleDbDataAdapter
    Dim DS As New DataSet
    Dim WithEvents CMDBldr As New OleDbCommandBuilder
    Dim BSItems As BindingSource
    ''' <summary>
    ''' Key of the row picked in the grid, taken by the delete and the single-row select.
    ''' </summary>
    Dim SysPartId As Long
    ''' <summary>
    ''' Kept so that Save can give the command builder the same single-row select that loaded
    ''' ONEITEM.
    ''' </summary>
    Dim SQITEM As String
    Private Sub rdoEdit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNew.CheckedChanged, rdoEdit.CheckedChanged
        ' radio buttons edit or add new
        If rdoNew.Checked Then
            EditType = "NEW"
            dgItems.Visible = False
            btnAnother.Visible = True
            btnDelete.Visible = False
            lbl2.Visible = False
            txtSrchBox.Visible = False
            ' The grid and search box are hidden, so the description box is where entry starts for
            ' a new item.
            txtPartName.Focus()
        ElseIf rdoEdit.Checked Then
            EditType = "EDIT"
            dgItems.Visible = True
            lbl2.Visible = False
            txtSrchBox.Visible = True
            txtSrchBox.Focus()
            btnAnother.Visible = False
            lbl1.Visible = False
        End If
    End Sub
    Private Sub txtSrchBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSrchBox.KeyUp
        ItemType = "SERVICE"
        'match based on text entered
        ' only if keyup is ENTER
        If e.KeyCode = Keys.Enter Then
            Select Case EditType
                Case "NEW"
                Case "EDIT"
                    ' OleDb placeholders are positional, so parameters left from an earlier
                    ' statement would be bound to this one's ? markers.
                    CMD.Parameters.Clear()
                    If txtSrchBox.Text = "" Then
                        ' An empty search box lists every item whose partno is SERVICE.
                        SQ = "select * from itemlist where partno = '" & ItemType & "'"

                    Else
                        SQ = "select * from itemlist where partno = 'SERVICE' and partname like ?"
                        ' The wildcards make this a contains-match: typing "lawn" sends "%lawn%",
                        ' which matches "Weekly lawn care".
                        CMD.Parameters.AddWithValue("@partname", "%" & txtSrchBox.Text & "%")
                    End If
                    If CONN.State = ConnectionState.Closed Then CONN.Open()
                    CMD.Connection = CONN
                    CMD.CommandText = SQ
                    DA.SelectCommand = CMD
                    If DS.Tables.Contains("ITEMLIST") Then DS.Tables("ITEMLIST").Clear()
                    ' Fill creates the ITEMLIST table in DS the first time, and loads rows into it
                    ' if it already exists.
                    DA.Fill(DS, "ITEMLIST")
                    CMD.Parameters.Clear()
                    CONN.Close()
                    BSItems = New BindingSource
                    BSItems.DataSource = DS.Tables("ITEMLIST")
                    dgItems.DataSource = BSItems
                    ' BSItems.Count is the number of rows the search returned, so zero means
                    ' nothing matched.
                    If BSItems.Count = 0 Then
                        MsgBox("No matches found.")

                    Else
                        dgItems.Focus()
                        lbl1.Visible = True
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' er is a grid row index, and the syspartid of the row bound to it (right also when the grid
    ''' is sorted) chooses the record to load.
    ''' </summary>
    Private Sub dgItems_UserSelect(ByVal er As Integer) Handles dgItems.UserSelect
        'get selection from dgitems
        ' add to ds.oneitem
        SysPartId = CType(dgItems.Rows(er).DataBoundItem, DataRowView).Row.Item("syspartid")
        ' Removing the search results here means the next search fills an empty ITEMLIST table
        ' again.
        DS.Tables.Remove("itemlist")
        BSItems.Dispose()
        dgItems.Visible = False
        dgItems.ClearSelection()
        dgItems.DataSource = Nothing
        lbl0.Visible = False
        lbl1.Visible = False
        ' This field list includes the syspartid key, which the command builder needs in order to
        ' generate the UPDATE at save time.
        SQITEM = "select syspartid,partno,partname,lastcost,listprice,unitmeas,taxable,DiscAllowed from itemlist where syspartid = " & SysPartId
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        CMD.Connection = CONN
        CMD.CommandText = SQITEM
        DA.SelectCommand = CMD
        If DS.Tables.Contains("ONEITEM") Then DS.Tables("ONEITEM").Clear()
        DA.Fill(DS, "ONEITEM")
        CONN.Close()
        BindService()
        ' Marks the loaded row Unchanged, so the RowState check in Save measures changes against
        ' this point.
        DS.Tables("ONEITEM").AcceptChanges()
        txtPartName.Focus()

    End Sub
    Sub BindService()

        ' bind the one selected item
        '(syspartid int,partno nvarchar(100),partname  nvarchar(400),lastcost money,listprice money,unitmeas nvarchar(10),taxable bit,daiscallowed bit
        'unbind
        If txtPartName.DataBindings.Count > 0 Then Exit Sub

        ' Each binding is attached just long enough to push the ONEITEM value into the control,
        ' and is then cleared, so later typing never flows back into the row.
        txtPartNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "ONEITEM.partno"))
        txtPartNo.DataBindings.Clear()

        txtPartName.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "ONEITEM.partname"))
        txtPartName.DataBindings.Clear()

        chkTaxable.DataBindings.Add(New System.Windows.Forms.Binding("checked", DS, "ONEITEM.taxable"))
        chkTaxable.DataBindings.Clear()

        txtLastCost.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "ONEITEM.lastcost"))
        ' Shows the bound money value in the local currency format before the binding is removed.
        txtLastCost.Text = FormatCurrency(txtLastCost.Text)
        txtLastCost.DataBindings.Clear()

        txtListPrice.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "ONEITEM.listprice"))
        txtListPrice.Text = FormatCurrency(txtListPrice.Text)
        txtListPrice.DataBindings.Clear()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'save item
        If EditType = "EDIT" AndAlso (Not DS.Tables.Contains("ONEITEM") OrElse DS.Tables("ONEITEM").Rows.Count = 0) Then
            MsgBox("Must select an item first.")
            Return
        End If
        If IsNumeric(txtListPrice.Text) = False Then
            MsgBox("PRICE REQUIRED")
            txtListPrice.Focus()
            Return
        End If
        If CONN.State = ConnectionState.Closed Then CONN.Open()

        Select Case EditType
            Case "EDIT"
                ' A blank or non-numeric cost becomes 1, so the CDec call below cannot fail on it.
                If IsNumeric(txtLastCost.Text) = False Then txtLastCost.Text = 1
                With DS.Tables("ONEITEM").Rows(0)
                    ' partno and unitmeas are forced to the fixed SERVICE and HOURS values
                    ' whatever the row held.
                    .Item("partno") = "SERVICE"
                    .Item("unitmeas") = "HOURS"
                    .Item("lastcost") = CDec(txtLastCost.Text)
                    .Item("listprice") = CDec(txtListPrice.Text)
                    .Item("partname") = txtPartName.Text
                    .Item("taxable") = chkTaxable.Checked
                    ' Commits the values: under Mono the row is still in the edit its bindings
                    ' opened, where RowState stays Unchanged.
                    .EndEdit()
                End With
                If DS.Tables("ONEITEM").Rows(0).RowState = DataRowState.Modified Then
                    CMD.CommandText = SQITEM
                    DA.SelectCommand = CMD
                    ' Gives the builder the adapter whose select is SQITEM, so DA.Update can
                    ' generate its UPDATE from that query.
                    CMDBldr.DataAdapter = DA
                    DS.Tables("ONEITEM").Rows(0).EndEdit()
                    Try
                        ' On failure the user gets a beep and a message, but the dialog still
                        ' closes at the end of this handler.
                        DA.Update(DS.Tables("ONEITEM"))
                        DS.Tables("ONEITEM").AcceptChanges()
                    Catch

                        Beep()
                        MsgBox("failed up date")
                    End Try

                End If
        End Select
        Select Case EditType
            Case "NEW"
                If IsNumeric(txtLastCost.Text) = False Then txtLastCost.Text = 1
                SQ = "INSERT INTO ITEMLIST (partno,partname,lastcost,listprice,unitmeas,taxable) values "
                ' Only the description, cost, price and taxable flag are parameters; partno and
                ' unitmeas are fixed literals.
                SQ = SQ & "('SERVICE',?,?,?,'HOURS',?)"
                If CONN.State = ConnectionState.Closed Then CONN.Open()
                CMD.Connection = CONN
                CMD.CommandText = SQ
                CMD.Parameters.Clear()
                ' These are added in the same order as the ? markers above, because OleDb binds
                ' them by position.
                CMD.Parameters.AddWithValue("@partname", txtPartName.Text)
                CMD.Parameters.AddWithValue("@lastcost", CDec(txtLastCost.Text))
                CMD.Parameters.AddWithValue("@listprice", CDec(txtListPrice.Text))
                CMD.Parameters.AddWithValue("@taxable", chkTaxable.Checked)
                CMD.ExecuteNonQuery()
                CMD.Parameters.Clear()
        End Select
        CONN.Close()
        Me.Close()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Deletes whichever row was last picked in the grid, using SysPartId.
        SQ = "delete from itemlist where syspartid = " & SysPartId
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        CMD.CommandText = SQ
        CMD.ExecuteNonQuery()
        MsgBox("Done")
        Me.Close()
    End Sub

    Private Sub btnAnother_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnother.Click
        If IsNumeric(txtListPrice.Text) = False Then
            MsgBox("PRICE REQUIRED")
            txtListPrice.Focus()
            Return
        End If
        Select Case EditType
            Case "NEW"
                If IsNumeric(txtLastCost.Text) = False Then txtLastCost.Text = 1
                SQ = "INSERT INTO ITEMLIST (partno,partname,lastcost,listprice,unitmeas,taxable) values "
                SQ = SQ & "('SERVICE',?,?,?,'HOURS',?)"
                If CONN.State = ConnectionState.Closed Then CONN.Open()
                CMD.Connection = CONN
                CMD.CommandText = SQ
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("@partname", txtPartName.Text)
                CMD.Parameters.AddWithValue("@lastcost", CDec(txtLastCost.Text))
                CMD.Parameters.AddWithValue("@listprice", CDec(txtListPrice.Text))
                CMD.Parameters.AddWithValue("@taxable", chkTaxable.Checked)
                CMD.ExecuteNonQuery()
                CMD.Parameters.Clear()
                CONN.Close()

        End Select
        ' Called directly to reapply the control visibility for whichever radio button is checked.
        rdoEdit_CheckedChanged(Me, Nothing)

    End Sub

    Private Sub lbl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl1.Click
        Select Case EditType
            Case "NEW"
                SQ = "INSERT INTO ITEMLIST (partno,partname,unitmeas,taxable) values "
                SQ = SQ & "('SERVICE',?,'HOURS',?)"
                If CONN.State = ConnectionState.Closed Then CONN.Open()
                CMD.Connection = CONN
                CMD.CommandText = SQ
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("@partname", txtPartName.Text)
                CMD.Parameters.AddWithValue("@taxable", chkTaxable.Checked)
                CMD.ExecuteNonQuery()
                CMD.Parameters.Clear()
                Me.Close()

        End Select
    End Sub

    Private Sub txtPartName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPartName.KeyUp
        ' Enter moves the cursor from description to cost, then to list price, then to the Save
        ' button.
        If e.KeyCode = Keys.Enter Then txtLastCost.Focus()
    End Sub


    Private Sub txtLastCost_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLastCost.KeyUp
        If e.KeyCode = Keys.Enter Then txtListPrice.Focus()
    End Sub

    Private Sub txtListPrice_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtListPrice.KeyUp
        If e.KeyCode = Keys.Enter Then btnSave.Focus()

    End Sub

    Private Sub txtListPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtListPrice.TextChanged

    End Sub
End Class
