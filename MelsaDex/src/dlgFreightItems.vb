Imports MelsaDex.Module1

Public Class dlgFreightItems
    ''' <summary>
    ''' Holds the SQL text for whichever search, insert or delete ran last; each handler rebuilds it
    ''' before use.
    ''' </summary>
    Private SQ As String
    Private ItemType As String
    ''' <summary>
    ''' Set to "NEW" or "EDIT" by the radio handler; every save, search and label-click path
    ''' branches on it, so nothing is written until a radio button is checked.
    ''' </summary>
    Private EditType As String
    Private CMD As New OleDb.OleDbCommand
    Private WithEvents DA As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Shared by the handlers: the search fills table ITEMLIST, the pick fills ONEITEM, and the
    ''' edit save writes ONEITEM back.
    ''' </summary>
    Private DS As New DataSet
    Private WithEvents CMDBldr As OleDb.OleDbCommandBuilder
    Private BSItems As BindingSource
    ''' <summary>
    ''' Key of the item picked in the grid; the edit save and delete both target this row.
    ''' </summary>
    Private SysPartId As Long
    ''' <summary>
    ''' Single-row select by key, reused by the edit save so the command builder can derive an
    ''' UPDATE from the same column list.
    ''' </summary>
    Private SQITEM As String

    ''' <summary>
    ''' Handles both radio buttons. New mode hides the grid and search box and shows the pricing
    ''' notice; Edit mode shows the search box and grid, and leaves the delete button as it was.
    ''' </summary>
    Private Sub rdoEdit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoNew.CheckedChanged, rdoEdit.CheckedChanged
        If rdoNew.Checked = True Then
            EditType = "NEW"
            dgItems.Visible = False
            btnAnother.Visible = True
            btnDelete.Visible = False
            lbl2.Visible = False
            txtSrchBox.Visible = False
            txtPartName.Focus()
            lbl1.Text = "Notice:  With regard to freight items, these are priced during sales order.  Only nomenclature, tax status, and discount allowed can be modified."
            lbl1.Visible = True
        ElseIf rdoEdit.Checked = True Then
            EditType = "EDIT"
            dgItems.Visible = True
            lbl2.Visible = False
            txtSrchBox.Visible = True
            txtSrchBox.Focus()
            btnAnother.Visible = False
            lbl1.Visible = False
        End If
    End Sub

    Private Sub txtSrchBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSrchBox.KeyUp
        ' Reassigned on every key, so the empty check below sees "FREIGHT".
        ItemType = "FREIGHT"

        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If

        If ItemType = "" Then
            MsgBox("Must check appropriate radio button.")
            Exit Sub
        End If
        Select Case EditType
            Case = "NEW"

            Case = "EDIT"
                ' An empty box lists every row whose partno is FREIGHT; otherwise the text matches
                ' anywhere in the description, e.g. "air" becomes "%air%" and finds "Overnight Air
                ' Freight".
                If txtSrchBox.Text = "" Then
                    SQ = "select * from itemlist where partno = '" & ItemType & "'"
                Else
                    SQ = "select * from itemlist where partname like ?"
                End If
                Using cn As OleDb.OleDbConnection = GetConnection()
                    cn.Open()
                    Using da As OleDb.OleDbDataAdapter = GetDataAdapter(SQ, cn)
                        If txtSrchBox.Text <> "" Then
                            ' OleDb binds ? markers by position, so the parameter name here is
                            ' only a label.
                            da.SelectCommand.Parameters.AddWithValue("@partname", "%" & txtSrchBox.Text & "%")
                        End If
                        If DS.Tables.Contains("ITEMLIST") Then DS.Tables("ITEMLIST").Clear()
                        da.Fill(DS, "ITEMLIST")
                    End Using
                End Using
                ' A new BindingSource is built each search so the grid points at the freshly
                ' filled ITEMLIST table.
                BSItems = New BindingSource
                BSItems.DataSource = DS.Tables("ITEMLIST")
                dgItems.DataSource = BSItems
                If BSItems.Count = 0 Then
                    MsgBox("No matches found.")
                Else
                    dgItems.Focus()
                    lbl1.Visible = True
                End If
        End Select

    End Sub

    Private Sub dgItems_UserSelect(ByVal er As Integer) Handles dgItems.UserSelect
        ' The key is read from the row bound to the grid row, which stays right when the grid is
        ' sorted.
        SysPartId = CType(dgItems.Rows(er).DataBoundItem, DataRowView).Row.Item("syspartid")
        ' Dropping ITEMLIST means the next search fills a fresh table instead of adding to the old
        ' rows.
        DS.Tables.Remove("itemlist")
        dgItems.Visible = False
        dgItems.ClearSelection()
        BSItems.RemoveCurrent()

        lbl1.Text = "Notice:  With regard to freight items, these are priced during sales order.  Only nomenclature, tax status, and discount allowed can be modified."

        Using cn As OleDb.OleDbConnection = GetConnection()
            cn.Open()
            If DS.Tables.Contains("ONEITEM") Then DS.Tables("ONEITEM").Clear()
            ' SysPartId is numeric, so it is joined into the SQL text unquoted.
            SQITEM = "select syspartid,partno,partname,unitmeas,taxable from itemlist where syspartid = " & SysPartId
            Using da As OleDb.OleDbDataAdapter = GetDataAdapter(SQITEM, cn)
                da.Fill(DS, "ONEITEM")
            End Using
        End Using
        BindFreight()
        txtPartName.Focus()

    End Sub
    Public Sub BindFreight()
        ' Any existing binding means the fields were already loaded, so nothing is rebound.
        If txtPartName.DataBindings.Count > 0 Then Exit Sub
        ' Adding the binding pushes the ONEITEM value into the control; clearing it right after
        ' keeps that text while leaving the box free of the dataset, so typing does not edit
        ' ONEITEM.
        txtPartName.DataBindings.Add(New Binding("Text", DS, "ONEITEM.partname"))
        txtPartName.DataBindings.Clear()

        chkTaxable.DataBindings.Add(New Binding("checked", DS, "ONEITEM.taxable"))
        chkTaxable.DataBindings.Clear()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Needs SysPartId from a prior grid pick; ONEITEM is refetched here so row 0 holds the
        ' database's current values before the edits are applied.
        If EditType = "EDIT" Then
            Using cn As OleDb.OleDbConnection = GetConnection()
                cn.Open()
                SQITEM = "select syspartid,partno,partname,unitmeas,taxable from itemlist where syspartid = " & SysPartId
                Using da As OleDb.OleDbDataAdapter = GetDataAdapter(SQITEM, cn)
                    da.Fill(DS, "ONEITEM")
                End Using
            End Using
            If DS.Tables("ONEITEM").Rows.Count = 0 Then
                MsgBox("Must select an item first.")
                Exit Sub
            End If
            txtPartName.DataBindings.Clear()
            ' AcceptChanges marks the loaded row Unchanged, so the assignments below leave it
            ' Modified and Update issues an UPDATE, not an INSERT.
            DS.Tables("ONEITEM").AcceptChanges()
            With DS.Tables("ONEITEM").Rows(0)
                ' Part number and unit are forced back to the fixed freight values; only
                ' description and taxable come from the form.
                .Item("PARTNO") = "FREIGHT"
                .Item("UNITMEAS") = "UNITS"
                .Item("PARTNAME") = txtPartName.Text
                .Item("TAXABLE") = chkTaxable.Checked
            End With
            Using cn As OleDb.OleDbConnection = GetConnection()
                cn.Open()
                Using Cmd As OleDb.OleDbCommand = GetCommand(SQITEM, cn)
                    Using DA As New OleDb.OleDbDataAdapter(Cmd)
                        ' The local adapter and builder shadow the fields; the builder derives the
                        ' UPDATE from SQITEM, whose syspartid column identifies the row.
                        Dim CMDBldr As New OleDb.OleDbCommandBuilder(DA)
                        ' Every column is written: under Mono the cleared bindings still copy the
                        ' typed text into the row before AcceptChanges, so no column looks changed.
                        CMDBldr.SetAllValues = True
                        DA.Update(DS.Tables("ONEITEM"))
                    End Using
                End Using
            End Using
        End If

        If EditType = "NEW" Then
            Using cn As OleDb.OleDbConnection = GetConnection()
                cn.Open()
                ' Part number and unit are literals; the two ? markers take description then
                ' taxable, in that order.
                SQ = "INSERT INTO ITEMLIST (partno,partname,unitmeas,taxable) values "
                SQ = SQ & "('FREIGHT',?,'UNITS',?)"
                Using cmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                    cmd.CommandText = SQ
                    cmd.Parameters.AddWithValue("@partname", txtPartName.Text)
                    cmd.Parameters.AddWithValue("@taxable", chkTaxable.Checked)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End If
        Me.Close()

    End Sub


    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Using cn As OleDb.OleDbConnection = GetConnection()
            cn.Open()
            ' Removes the picked item by key; the button is hidden in New mode.
            SQ = "delete from itemlist where syspartid = " & SysPartId
            Using cmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                cmd.CommandText = SQ
                cmd.ExecuteNonQuery()
            End Using
        End Using
        MsgBox("Done")
        Me.Close()
    End Sub

    Private Sub btnAnother_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnother.Click
        If EditType = "NEW" Then
            Using cn As OleDb.OleDbConnection = GetConnection()
                cn.Open()
                SQ = "INSERT INTO ITEMLIST (partno,partname,unitmeas,taxable) values "
                SQ = SQ & "('FREIGHT',?,'UNITS',?)"
                Using cmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                    cmd.CommandText = SQ
                    cmd.Parameters.AddWithValue("@partname", txtPartName.Text)
                    cmd.Parameters.AddWithValue("@taxable", chkTaxable.Checked)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End If
        ' Reapplies the layout for the current radio choice, so in New mode focus returns to the
        ' description box for the next entry.
        rdoEdit_CheckedChanged(Me, Nothing)

    End Sub

    Private Sub lbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl1.Click
        ' In New mode, clicking the notice label saves the entry and closes, like Save & Close.
        If EditType = "NEW" Then
            Using cn As OleDb.OleDbConnection = GetConnection()
                cn.Open()
                SQ = "INSERT INTO ITEMLIST (partno,partname,unitmeas,taxable) values "
                SQ = SQ & "('FREIGHT',?,'UNITS',?)"
                Using cmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                    cmd.CommandText = SQ
                    cmd.Parameters.AddWithValue("@partname", txtPartName.Text)
                    cmd.Parameters.AddWithValue("@taxable", chkTaxable.Checked)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Me.Close()
        End If

    End Sub


End Class
