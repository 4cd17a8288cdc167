Imports System.Data.OleDb

Public Class frmCustMast
    ''' <summary>
    ''' Shared command for the insert in AsignNum, used with the connection CONN. LoadCombos and
    ''' SaveAll declare their own local CMD, which hides this field inside those methods.
    ''' </summary>
    Dim CMD As New OleDbCommand
    ''' <summary>
    ''' FindCust_UserAction, AsignNum and SaveAll each declare a local DA in a Using block, so this
    ''' field and CmdBldr are hidden inside those methods.
    ''' </summary>
    Private WithEvents DA As New OleDbDataAdapter
    ''' <summary>
    ''' Holds the "custmast" table. Every edit handler writes to Rows(0), so the table must hold
    ''' exactly one row, the customer being edited, whenever a field is entered or a list closes.
    ''' </summary>
    Dim DS As New DataSet
    Dim CmdBldr As New OleDbCommandBuilder(DA)
    ''' <summary>
    ''' Search dialog. Its UserAction event passes back the chosen customer number.
    ''' </summary>
    Private WithEvents FindCust As dlgFindCust

    Dim SQ As String
    ''' <summary>
    ''' Number of the customer being edited. FindCust_UserAction and AsignNum set it, SaveAll uses
    ''' it as the select parameter, and a save from a "SalesOrder" caller hands it back through
    ''' UnivRetVal.
    ''' </summary>
    Dim CustNum As String
    ''' <summary>
    ''' When this is "SalesOrder", the form opens straight into new-customer entry and returns the
    ''' customer number on exit.
    ''' </summary>
    Dim CalledBy As String
    Dim billname As String
    Dim Reader As OleDbDataReader
    ''' <summary>
    ''' "NEW" or "EXISTING". In "NEW" mode, bill-name entry creates the record, and each bill
    ''' address field is also copied into its ship column.
    ''' </summary>
    Dim Mode As String
    ''' <summary>
    ''' Select text set when a customer is loaded. SaveAll reuses it so the command builder can
    ''' build the update for the same row.
    ''' </summary>
    Dim SQCUST As String
    Dim SQMEMO As String
    Private WithEvents VHbind As BindingSource
    Dim PositionNum As Integer
    Dim SysVehId As Long

    ''' <summary>
    ''' An empty argument leaves CalledBy as Nothing, which never equals "SalesOrder".
    ''' </summary>
    Public Sub New(Optional ByVal Called_By As String = "")
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If Called_By = "" Then
        Else : CalledBy = Called_By
        End If
    End Sub

    ''' <summary>
    ''' Other callers get the search dialog, owned and modal (Mono gives no keys to a modeless form
    ''' opened from a modal one), over the panel; the customer is loaded before it returns.
    ''' </summary>
    Private Sub frmCustMast_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If CalledBy = "SalesOrder" Then
            ' The sender is "" and e is Nothing, so btnAddCust_Click must not rely on either.
            btnAddCust_Click("", Nothing)
            Exit Sub
        End If
        FindCust = New dlgFindCust
        Me.AddOwnedForm(FindCust)
        FindCust.Left = Me.Left + Panel1.Left + 16
        FindCust.Top = Me.Top + 80
        FindCust.Width = 440
        FindCust.Height = 240
        FindCust.ShowDialog()
        FindCust.txtCustSearch.Focus()
        Mode = "EXISTING"
        lblCustInfo.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' Runs after a search and also at the end of AsignNum. It closes the dialog, loads one row,
    ''' binds the controls and fills the lists. The row goes into the table before BindCustmast, so
    ''' the bindings attach to it.
    ''' </summary>
    Private Sub FindCust_UserAction(ByVal er As String, ByVal selected As Boolean) Handles FindCust.UserAction
        If Not FindCust Is Nothing Then
            FindCust.Close()
            Me.RemoveOwnedForm(FindCust)
        End If
        CustNum = er
        Using con As OleDbConnection = GetConnection()
            con.Open()
            SQCUST = "Select * FROM custmast where custnum = ?"
            ' The parameter is positional (?), so its name does not matter. Fill creates
            ' "custmast" on first use and adds rows after that, which is why callers clear the
            ' table first.
            Using DA As OleDbDataAdapter = GetDataAdapter(SQCUST, con)
                DA.SelectCommand.Parameters.AddWithValue("@custnum", er)
                DA.Fill(DS, "custmast")
            End Using
        End Using
        BindCustmast()
        LoadCombos()
        ' A "SalesOrder" caller never opens the search dialog; Mono's RemoveOwnedForm throws on
        ' Nothing, where .NET ignores it.
        If Not FindCust Is Nothing Then Me.RemoveOwnedForm(FindCust)
        txBillName.Focus()
    End Sub

    ''' <summary>
    ''' Each list is filled from SETUPTBL rows whose GroupName matches, showing the txtstr text. The
    ''' three readers run one after another on one open connection. For the tax list only TXTSTR is
    ''' added, even though NUMVALUE is also selected.
    ''' </summary>
    Private Sub LoadCombos()
        cmbTypeCust.Items.Clear()
        Using con As OleDbConnection = GetConnection()
            con.Open()
            cmbTypeCust.Items.Clear()
            SQ = "SELECT * FROM SETUPTBL WHERE GroupName = 'TYPECUST'"
            Using CMD As OleDbCommand = GetCommand(SQ, con)
                Using Reader As OleDbDataReader = CMD.ExecuteReader()
                    While Reader.Read()
                        cmbTypeCust.Items.Add(Reader("txtstr").ToString)
                    End While
                End Using
            End Using
            cmbPaymentTerms.Items.Clear()
            SQ = "SELECT * FROM SETUPTBL WHERE GroupName = 'TERMS'"
            Using CMD As OleDbCommand = GetCommand(SQ, con)
                Using Reader As OleDbDataReader = CMD.ExecuteReader()
                    While Reader.Read()
                        cmbPaymentTerms.Items.Add(Reader("txtstr"))
                    End While
                End Using
            End Using
            cmbTaxCode.Items.Clear()
            SQ = "SELECT TXTSTR,NUMVALUE FROM SETUPTBL where GroupName = 'SALES TAX'"
            Using CMD As OleDbCommand = GetCommand(SQ, con)
                Using Reader As OleDbDataReader = CMD.ExecuteReader()
                    While Reader.Read()
                        cmbTaxCode.Items.Add(Reader("TXTSTR"))
                    End While
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Ship name always follows bill name. In "NEW" mode no row exists yet, so AsignNum creates and
    ''' loads one. Once a row is loaded, a later bill-name entry does not create another.
    ''' </summary>
    Private Sub txBillName_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txBillName.UsrEntry
        txtShipName.Text = er
        If Mode = "NEW" AndAlso (DS.Tables("custmast") Is Nothing OrElse DS.Tables("custmast").Rows.Count = 0) Then
            txtShipName.Text = er
            billname = txBillName.Text
            AsignNum(er)
            txBillAddress.Focus()
        End If
    End Sub

    ''' <summary>
    ''' One handler for all text fields, chosen by the control name through late binding. It needs a
    ''' loaded row: with no table or no rows, Rows(0) throws. Bill address fields are written to the
    ''' row directly. The others set Text, and the binding carries it to the row. Enter moves focus:
    ''' address, city, state, zip, fax, contact, type, terms, phones, the three emails, labor disc,
    ''' parts disc, tax code, memo. Ship fields have no Case and rely on their bindings alone.
    ''' </summary>
    Private Sub txtShipName_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtShipName.UsrEntry, _
        txBillAddress.UsrEntry, txBillCity.UsrEntry, txBillState.UsrEntry, txBillZip.UsrEntry, _
           txFax.UsrEntry, txPhones.UsrEntry, _
        txContact.UsrEntry, txtShipAddress.UsrEntry, txtShipState.UsrEntry, txtShipZip.UsrEntry, _
        txtShipCity.UsrEntry, txCustMemo.UsrEntry, txtEmailInvoiceAdr.UsrEntry, _
        txtEmailStatementAdr.UsrEntry, txtEmailOtherAdr.UsrEntry, txtLaborDisc.UsrEntry, txtPartsDisc.UsrEntry

        With DS.Tables("custmast").Rows(0)
            Select Case Ctrl.name
                Case "txBillAddress"
                    .Item("BillAddress") = er
                    If Mode = "NEW" Then .Item("ShipAddress") = er
                    txBillCity.Focus()
                Case "txBillCity"
                    .Item("BillCity") = er
                    If Mode = "NEW" Then .Item("ShipCity") = er
                    txBillState.Focus()
                Case "txBillState"
                    .Item("BillState") = er
                    If Mode = "NEW" Then .Item("ShipState") = er
                    txBillZip.Focus()
                Case "txBillZip"
                    .Item("BillZip") = er
                    If Mode = "NEW" Then .Item("ShipZip") = er
                    txFax.Focus()
                Case "txFax"
                    txFax.Text = er
                    txContact.Focus()
                Case "txContact"
                    txContact.Text = er
                    cmbTypeCust.Focus()
                Case "txPhones"
                    txPhones.Text = er
                    txtEmailInvoiceAdr.Focus()
                Case "txtEmailInvoiceAdr"
                    txtEmailInvoiceAdr.Text = er
                    txtEmailStatementAdr.Focus()
                Case "txtEmailStatementAdr"
                    txtEmailStatementAdr.Text = er
                    txtEmailOtherAdr.Focus()
                Case "txtEmailOtherAdr"
                    txtEmailOtherAdr.Text = er
                    txtLaborDisc.Focus()
                Case "txtLaborDisc"
                    txtLaborDisc.Text = er
                    txtPartsDisc.Focus()
                Case "txtPartsDisc"
                    txtPartsDisc.Text = er
                    cmbTaxCode.Focus()
                Case "txCustMemo"
                    txCustMemo.Text = er
            End Select
        End With
    End Sub

    ''' <summary>
    ''' The row column is written here, as well as through the Text binding, so the choice is in the
    ''' row before the save.
    ''' </summary>
    Private Sub cmbTypeCust_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTypeCust.DropDownClosed
        cmbTypeCust.Text = cmbTypeCust.SelectedItem
        DS.Tables("custmast").Rows(0).Item("typecust") = cmbTypeCust.Text
        cmbPaymentTerms.Focus()
    End Sub

    ''' <summary>
    ''' Enter only moves focus; the typed text reaches the row through the binding.
    ''' </summary>
    Private Sub cmbTypeCust_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTypeCust.KeyDown
        If e.KeyData = Keys.Enter Then
            cmbPaymentTerms.Focus()
        End If
    End Sub

    Private Sub cmbPaymentTerms_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPaymentTerms.DropDownClosed
        cmbPaymentTerms.Text = cmbPaymentTerms.SelectedItem
        DS.Tables("custmast").Rows(0).Item("paymentterms") = cmbPaymentTerms.Text
        txPhones.Focus()
    End Sub

    Private Sub cmbPaymentTerms_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPaymentTerms.KeyDown
        If e.KeyData = Keys.Enter Then
            txPhones.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Last list in the Enter chain; focus moves on to the memo.
    ''' </summary>
    Private Sub cmbTaxCode_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTaxCode.DropDownClosed
        cmbTaxCode.Text = cmbTaxCode.SelectedItem
        DS.Tables("custmast").Rows(0).Item("taxcode") = cmbTaxCode.Text
        txCustMemo.Focus()
    End Sub

    Private Sub cmbTaxCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTaxCode.KeyDown
        If e.KeyData = Keys.Enter Then
        End If
    End Sub

    ''' <summary>
    ''' Shared by the save button and the X icon, so both exit with a save. SaveAll runs before the
    ''' dialog closes and before CustNum goes to a "SalesOrder" caller.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click, btnExitIcon.Click
        SaveAll()
        If Not FindCust Is Nothing Then
            FindCust.Close()
            Me.RemoveOwnedForm(FindCust)
        End If
        If CalledBy = "SalesOrder" Then
            UnivRetVal = CustNum
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Edits still in DS are not written. A "SalesOrder" caller receives an empty customer number.
    ''' </summary>
    Private Sub btnExitOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitOnly.Click
        If CalledBy = "SalesOrder" Then
            UnivRetVal = ""
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mode is set first, then the current customer is saved and the form is cleared. DeleteAll
    ''' removes the bindings, so the prompt text placed in the bill name box never reaches a row.
    ''' AsignNum runs once the name is entered.
    ''' </summary>
    Private Sub btnAddCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCust.Click
        Mode = "NEW"
        SaveAll()
        DeleteAll()
        If Not FindCust Is Nothing Then
            FindCust.Close()
            Me.RemoveOwnedForm(FindCust)
        End If
        txBillName.Text = "Enter Customer Name or ESC"
        txBillName.Focus()
    End Sub

    ''' <summary>
    ''' Save, clear, then reopen the search. The next customer arrives through FindCust_UserAction,
    ''' which binds again on the cleared controls.
    ''' </summary>
    Private Sub btnFindAnother_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindAnother.Click
        SaveAll()
        DeleteAll()
        If (DS.Tables("custmast")) IsNot Nothing Then DS.Tables("custmast").Clear()
        If Not FindCust Is Nothing Then FindCust.Close()
        FindCust = New dlgFindCust
        Me.AddOwnedForm(FindCust)
        FindCust.Left = Me.Left + 20
        FindCust.Top = Me.Top + 80
        FindCust.Width = 420
        FindCust.Height = 230
        FindCust.ShowDialog()
        FindCust.txtCustSearch.Focus()
        Mode = "EXISTING"
        lblCustInfo.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' A "custmast.column" path on the DataSet binds to the table's current row through the form's
    ''' BindingContext. Adding a binding for a property that is already bound throws, so this must
    ''' only run after DeleteAll or on a fresh form. The lists bind Text only: a DisplayMember bound
    ''' to the same column would write its old value back over a pick (as Mono does).
    ''' </summary>
    Public Sub BindCustmast()
        txCustNum.DataBindings.Add(New Binding("Text", DS, "custmast.custnum"))
        txtShipName.DataBindings.Add(New Binding("Text", DS, "custmast.shipname"))
        txtShipAddress.DataBindings.Add(New Binding("Text", DS, "custmast.shipaddress"))
        txtShipCity.DataBindings.Add(New Binding("Text", DS, "custmast.shipcity"))
        txtShipState.DataBindings.Add(New Binding("Text", DS, "custmast.shipstate"))
        txtShipZip.DataBindings.Add(New Binding("Text", DS, "custmast.shipzip"))
        txPhones.DataBindings.Add(New Binding("Text", DS, "custmast.phone"))
        txContact.DataBindings.Add(New Binding("Text", DS, "custmast.contact"))
        cmbTypeCust.DataBindings.Add(New Binding("Text", DS, "custmast.typecust"))
        cmbTaxCode.DataBindings.Add(New Binding("Text", DS, "custmast.taxcode"))
        cmbPaymentTerms.DataBindings.Add(New Binding("Text", DS, "custmast.PAYMENTTERMS"))
        txBillName.DataBindings.Add(New Binding("Text", DS, "custmast.billname"))
        txBillAddress.DataBindings.Add(New Binding("Text", DS, "custmast.billaddress"))
        txBillCity.DataBindings.Add(New Binding("Text", DS, "custmast.billcity"))
        txBillState.DataBindings.Add(New Binding("Text", DS, "custmast.billstate"))
        txBillZip.DataBindings.Add(New Binding("Text", DS, "custmast.billzip"))
        txFax.DataBindings.Add(New Binding("Text", DS, "custmast.fax"))
        chkEmailInvoice.DataBindings.Add(New Binding("Checked", DS, "custmast.emailinvoice"))
        chkEmailStatements.DataBindings.Add(New Binding("checked", DS, "custmast.emailstatement"))
        txtEmailInvoiceAdr.DataBindings.Add(New Binding("text", DS, "custmast.emailinvoiceadr"))
        txtEmailStatementAdr.DataBindings.Add(New Binding("text", DS, "custmast.emailstatementadr"))
        txtEmailOtherAdr.DataBindings.Add(New Binding("text", DS, "custmast.emailotheradr"))
        txtLaborDisc.DataBindings.Add(New Binding("text", DS, "custmast.labordisc"))
        txtPartsDisc.DataBindings.Add(New Binding("text", DS, "custmast.partsdisc"))
        txCustMemo.DataBindings.Add(New Binding("text", DS, "custmast.custmemo"))
    End Sub

    Private Sub BindCustmemo()
        Me.txCustMemo.DataBindings.Add(New Binding("long", DS, "custmemo.custmemo"))
    End Sub

    ''' <summary>
    ''' Builds a number from the first three letters of the name in upper case plus a three-digit
    ''' sequence. For example, "Smith Hardware" gives "SMI001"; if that exists, "SMI002", and so on.
    ''' A name shorter than three letters gives a shorter prefix, such as "AL001". From 1000 on no
    ''' padding applies, giving "SMI1000". The row is inserted at once and then reloaded for
    ''' editing.
    ''' </summary>
    Sub AsignNum(ByVal billname As String)
        Dim OK As Boolean = True
        Dim numLen As Integer
        Dim Custnumber As String
        Dim F3 As String
        Dim result As String
        Using con As OleDbConnection = GetConnection()
            con.Open()
            SQ = "select CustNum from CustMast"
            Using DA As OleDbDataAdapter = GetDataAdapter(SQ, con)
                ' Loads every existing number into the same "custmast" table for the duplicate
                ' check. It is cleared again before the new row is loaded.
                DA.Fill(DS, "custmast")
            End Using
        End Using
        Dim bs As New System.Windows.Forms.BindingSource
        bs.DataSource = DS.Tables("custmast")
        F3 = UCase(Mid(billname, 1, 3))
        Dim x As Integer = 0
        ' This first value is always replaced inside the loop, which runs at least once.
        Custnumber = CStr(x)
        CustNum = F3 & "00" & Custnumber
        While OK = True
            x = x + 1
            Custnumber = CStr(x)
            numLen = Len(Custnumber)
            Select Case numLen
                Case 1 : Custnumber = "00" & Custnumber
                Case 2 : Custnumber = "0" & Custnumber
                Case 3 : Custnumber = "" & Custnumber
            End Select
            CustNum = F3 & Custnumber
            bs.MoveFirst()
            ' Find returns -1 when no row has this number, which ends the search.
            Dim found As Integer = bs.Find("CustNum", CustNum)
            If found < 0 Then OK = False
        End While
        DS.Tables("custmast").Clear()
        SQ = "insert into CustMast (CustNum,BillName,ShipName,paymentTerms,ArBal,TypeCust,TAXCODE,labordisc,partsdisc) values "
        ' New customers start with COD terms, CONSUMER type, a zero balance, zero discounts and a
        ' blank tax code.
        SQ = SQ & "(?,?,?,'COD',0,'CONSUMER','',0,0)"
        CMD.Connection = CONN
        CONN.Open()
        Try
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@CustNum", CustNum)
            CMD.Parameters.AddWithValue("@BillName", billname)
            CMD.Parameters.AddWithValue("@ShipName", billname)
            CMD.ExecuteNonQuery()
        Finally
            CONN.Close()
        End Try
        result = "**The CUSTOMER name and number have been permanently "
        result = result & "recorded. You may now enter all other "
        result = result & "applicable information for this CUSTOMER."
        MsgBox(result)
        ' Reuses the lookup path, so the new row is loaded and bound just as a searched customer
        ' would be.
        FindCust_UserAction(CustNum, True)
    End Sub

    ''' <summary>
    ''' Nothing happens when no customer is loaded. EndEdit commits the row's pending edit. The
    ''' command builder then derives the update from SQCUST, and Update sends only rows whose state
    ''' changed, so an untouched row writes nothing. The builder needs a primary key or unique
    ''' column in the select result.
    ''' </summary>
    Private Sub SaveAll()
        If DS.Tables("custmast") Is Nothing OrElse DS.Tables("custmast").Rows.Count = 0 Then Exit Sub
        With DS.Tables("custmast").Rows(0)
            .BeginEdit()
            .EndEdit()
        End With
        Using con As OleDbConnection = GetConnection()
            con.Open()
            Using CMD As OleDbCommand = GetCommand(SQCUST, con)
                CMD.Parameters.AddWithValue("@custnum", CustNum)
                Using DA As New OleDbDataAdapter(CMD)
                    Dim CmdBldr As New OleDbCommandBuilder(DA)
                    Dim recs As Integer = DA.Update(DS.Tables("custmast"))
                    If recs > 0 Then
                    End If
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Rows.Clear removes rows without marking them deleted, so a later Update sends no DELETE.
    ''' Only TextBox, ComboBox and CheckBox controls inside Panel1 lose their bindings. Check boxes
    ''' keep their last checked state.
    ''' </summary>
    Private Sub DeleteAll()
        If DS.Tables("custmast") IsNot Nothing Then
            DS.Tables("custmast").Rows.Clear()
        End If
        For Each tb As Control In Panel1.Controls
            If TypeOf tb Is TextBox Then
                tb.DataBindings.Clear()
                tb.Text = ""
            End If
        Next
        For Each tb As Control In Panel1.Controls
            If TypeOf tb Is ComboBox Then
                tb.DataBindings.Clear()
                tb.Text = ""
            End If
            If TypeOf tb Is CheckBox Then
                tb.DataBindings.Clear()
            End If
        Next
    End Sub

    Private Sub cmbTaxCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTaxCode.SelectedIndexChanged

    End Sub
End Class
