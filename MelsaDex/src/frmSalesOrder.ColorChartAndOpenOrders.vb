Imports System.Threading
Imports System.Data.OleDb
Imports MelsaDex.EnterAsTab
Imports System.Data.SqlClient

Partial Public Class frmSalesOrder
    Inherits System.Windows.Forms.Form

    'used to set focus form tasknum to detailed info


    ''' <summary>
    ''' Cell 9 of row er is read as the vendor number. For example, "V12" gives RowFilter "Vendnum =
    ''' 'V12'". A null cell returns a fresh view with every color.
    ''' </summary>
    Private Function GetDataSourceForThisRow(ByVal er As Integer) As Data.DataView
        ' This function returns the DataSource for the combo box 
        ' in the same row as the cell being edited.

        If Not IsDBNull(DgItems.Rows(er).Cells(9).Value) Then ' cell value could be null, so check for this

            ' Get the vendor number of this row
            Dim Vendnum As String = DgItems.Rows(er).Cells(9).Value.ToString

            ' Filter the view so only rows of this vendor are returned.
            Dim dv As Data.DataView = ColorTable.DefaultView
            ' The filter is set on ColorTable's shared DefaultView, so it stays in force for every
            ' other user of that view after this returns.
            dv.RowFilter = "Vendnum = '" & Vendnum & "'"

            ' Return the filtered DataView
            Return dv
        Else
            ' No vendor number: return all values
            Return New Data.DataView(ColorTable)
        End If

    End Function


    ''' <summary>
    ''' SelItem is read but never used; moving CurrentCell ends the combo's edit and sends focus to
    ''' column 6 of GlobalRow.
    ''' </summary>
    Private Sub ComboBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CB As ComboBox = CType(sender, ComboBox)
        Dim SelItem As String = CB.SelectedItem.ToString

        DgItems.CurrentCell = DgItems.Rows(GlobalRow).Cells(6)

    End Sub

    Private Sub DgItems_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DgItems.CellFormatting
        ' Show the color name instead of the ColorID

        If e.ColumnIndex = 4 Then ' ColorID index
            If Not IsDBNull(e.Value) Then ' Check if the value is not DBNull
                ' A stored code of 3 becomes the filter "ColorID = 3", and the first match's
                ' ColorName is shown. If nothing matches, the grid shows the raw number.
                Dim colorNum As Integer = Convert.ToInt32(e.Value)
                ' Find the corresponding ColorName
                Dim colorRow() As Data.DataRow = ColorTable.Select("ColorID = " & colorNum)
                If colorRow.Length > 0 Then
                    e.Value = colorRow(0)("ColorName") ' Display the color name
                    ' Tells the grid the value is final, so it does not apply its own formatting
                    ' to the name.
                    e.FormattingApplied = True ' Mark that formatting is applied
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Escaping the dialog closes the form without the unsaved-changes prompt. The customer-search
    ''' and txtPo escapes route here too.
    ''' </summary>
    Private Sub SelOpnWo_UserEscape() Handles SelOpnWo.UserEscape
        ClearDialogForms()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Moving to an estimate, order or invoice in the picker loads it: its header, its customer and
    ''' its items, bound to the screen. A billed invoice comes from the journal through the
    ''' txtBillNo lookup. Choosing an estimate or order (Enter) opens its items for editing.
    ''' </summary>
    Private Sub SelOpnWo_UserAction(ByVal er As String, ByVal selected As Boolean) Handles SelOpnWo.UserAction
        ' The billed lookup clears the tables itself.
        If StartUpMode = "BILLED" Then
            txtBillNo.Text = er
            txtBillNo_KeyUp(txtBillNo, New KeyEventArgs(Keys.Enter))
            Exit Sub
        End If
        ' The grid lets go of the last entry's items before they are cleared for the next one.
        DgItems.DataSource = Nothing
        For Each tbl As String In New String() {"salesord", "custmast", "so_items"}
            If DS.Tables.Contains(tbl) Then DS.Tables(tbl).Clear()
        Next
        Transnum = er
        FillOrder()
        CustNum = DS.Tables("salesord").Rows(0).Item("custnum")
        Using Cn As OleDbConnection = GetConnection()
            SQ = "SELECT * FROM custmast WHERE custnum = ?"
            Using Da As OleDbDataAdapter = GetDataAdapter(SQ, Cn)
                Da.SelectCommand.Parameters.AddWithValue("?", CustNum)
                Da.Fill(DS, "custmast")
            End Using
        End Using
        billname = DS.Tables("custmast").Rows(0).Item("billname")
        TaxCode = DS.Tables("custmast").Rows(0).Item("taxcode")
        TaxRate = CSng(GetTaxRate(TaxCode))
        LastTaskNum = DS.Tables("so_items").Rows.Count
        BindReference()
        BindCustmast()
        BindTotals()
        BSItems = New BindingSource
        BSItems.DataSource = DS.Tables("so_items")
        DgItems.DataSource = BSItems
        lblStatus.Text = DS.Tables("salesord").Rows(0).Item("status")
        btnDeposit.Enabled = True
        If selected Then GoToItemList_Click(Me, Nothing)
    End Sub

    ''' <summary>
    ''' With nothing to pick the picker has already said so, and the screen closes as on Escape.
    ''' </summary>
    Private Sub SelOpnWo_NoTransactions() Handles SelOpnWo.NoTransactions
        SelOpnWo_UserEscape()
    End Sub
    Private Sub FindCust_UsrEscCustSearch() Handles FindCust.UsrEscCustSearch
        SelOpnWo_UserEscape()
    End Sub
    Private Sub txtPo_UsrEscape(ByVal Ctrl As Object) Handles txtPo.UsrEscape
        SelOpnWo_UserEscape()

    End Sub


    ''' <summary>
    ''' Answering No keeps the form open. Yes runs lblMyExit_Click, clears the dialogs, then closes.
    ''' </summary>
    Private Sub btnExit2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit2.Click
        SV = "If you select to exit, any changes in items or discount will be lost. The alternative is first click SAVE. Do you wish to continue?"
        If MsgBox(SV, MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        lblMyExit_Click(Me, Nothing)
        ClearDialogForms()
        Me.Close()

    End Sub

    Private Function CreateColorChart() As Data.DataTable
        Try
            Using Cn As OleDbConnection = GetConnection()
                Cn.Open()
                SQ = "Select * FROM ColorChart"

                Using Da = GetDataAdapter(SQ, Cn)
                    Da.Fill(DC, "ColorChart")
                End Using

            End Using

            ' If Fill produced no such table, ColorTable keeps whatever it held before, and that
            ' value is returned.
            If DC.Tables.Contains("ColorChart") Then
                ColorTable = DC.Tables("ColorChart")
            Else
                MsgBox("Table ColorChart does not exist.")
            End If

        Catch ex As Exception
            MsgBox("Database error: " & ex.Message)
            ColorTable = Nothing
        End Try

        Return ColorTable
    End Function

    Private Sub DgItems_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DgItems.CellMouseDoubleClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim N As Integer
            Dim I As Integer
            Dim Task As Integer
            Dim Er As Integer

            ' The clicked row's tasknum is read before the prompt, but the loop below overwrites
            ' it anyway. The clicked line's row is the one the grid row shows, as a deleted row
            ' stays in Rows until the save.
            Dim ItemRow As DataRow = CType(DgItems.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
            Task = ItemRow("tasknum")

            SV = "Would you like to add an empty row below this one?"
            If MsgBox(SV, MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

            N = e.RowIndex + 1
            Dim NRow = DS.Tables("SO_ITEMS").NewRow()

            NRow("quan") = 0
            NRow("transnum") = Me.Transnum
            NRow("price") = 0
            NRow("extprice") = 0
            NRow("margin") = 0
            Task = Task + 1
            NRow("TaskNum") = Task

            ' For a click on index 1 of 4 rows, the new row goes to index 2. After renumbering,
            ' tasknums run 1 to 5 and the new row gets 3.
            DS.Tables("SO_ITEMS").Rows.InsertAt(NRow, DS.Tables("SO_ITEMS").Rows.IndexOf(ItemRow) + 1)

            ' Deleted rows keep their number; their fields cannot be written.
            Er = e.RowIndex + 1
            For I = 0 To DS.Tables("SO_ITEMS").Rows.Count - 1
                If DS.Tables("SO_ITEMS").Rows(I).RowState <> DataRowState.Deleted Then DS.Tables("SO_ITEMS").Rows(I)("tasknum") = I + 1
            Next I

            ' The new row sits right after the clicked line's row, so the grid shows it right
            ' below that line.
            DgItems.CurrentCell = DgItems.Rows(Er).Cells(0)
            DgItems.BeginEdit(True)
            so_itemCurrRow = e.RowIndex + 1
            NewRow = True

        End If

    End Sub

    Private Sub SelOpnWo_SelOpnWoLostFocus() Handles SelOpnWo.SelOpnWoLostFocus
        ' A one-shot 500 ms delay lets focus settle before Timer4_Tick decides whether to pull it
        ' back to the dialog.
        Timer4.Interval = 500
        Timer4.Start()
    End Sub


    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Timer4.Enabled = False
        Timer4.Stop()

        If Me.IgnoreLostFocus Then
            Me.IgnoreLostFocus = False
            Exit Sub
        End If

        If SelOpnWo IsNot Nothing Then SelOpnWo.Focus()
        Timer4.Stop()
    End Sub


    Private Sub payment_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles payment.DragOver

    End Sub

    Public Delegate Sub RAISEEventHandler()
    Public Delegate Sub ResetFormEventHandler(ByVal frm As System.Windows.Forms.Form, ByVal StartUpMode As String)
    Public Delegate Sub UserEscapeEventHandler()

End Class
