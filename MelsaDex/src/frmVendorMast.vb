Imports System.Data.OleDb
Imports MyGridLibrary.MyGridEdit
Imports MyGridLibrary

''' <summary>
''' The form edits one vendmast row at a time. A find-vendor dialog supplies the vendor number, and
''' FindVend_UserSelect loads that row into DS and binds the controls once. SaveAll writes the row
''' back through a command builder. The vendor number, Mode and CalledBy decide which queries run
''' and which grids show.
''' </summary>
Public Class frmVendorMast

    ''' <summary>
    ''' Used only by AsignNum, which points it at its own connection and clears its parameters
    ''' before the insert.
    ''' </summary>
    Private CMD As New OleDbCommand
    Private WithEvents DA As New OleDb.OleDbDataAdapter
    Private DS As New DataSet
    ''' <summary>
    ''' SQ is shared scratch text for several methods. SQVEND holds the vendor select built in
    ''' FindVend_UserSelect, and SaveAll reuses it as the source for the generated UPDATE, so
    ''' SaveAll depends on FindVend_UserSelect having run first.
    ''' </summary>
    Private SQ, SV, SQVEND As String
    Private WithEvents CmdBldr As New OleDbCommandBuilder
    ''' <summary>
    ''' Declared WithEvents, so assigning a new dlgFindVend in btnDifVendor_Click moves the
    ''' UserSelect, UserEscape and UserWantsNewVend handlers to the new instance.
    ''' </summary>
    Private WithEvents FindVend As New dlgFindVend("ALL")
    Private ReturnFromFindVend As Boolean = False
    ''' <summary>
    ''' Set by SaveAll: False when the database refused the update, so its callers stop before
    ''' clearing the fields or closing the form.
    ''' </summary>
    Private SAVED As Boolean
    Private BSvend As BindingSource
    'Fields which hold exit params
    Dim vendnum As String
    ''' <summary>
    ''' vendnum above is the key passed to every vendor, history and color query; vendname is set
    ''' from the picker or from a typed new name, and AsignNum inserts it as both VendName and
    ''' RmtName.
    ''' </summary>
    Dim vendname As String
    Dim vendtype As String
    ''' <summary>
    ''' Scratch total for the backward balance walk in GetTransactions, reset to zero on each call.
    ''' </summary>
    Private runningbal As Decimal
    Private BShist As New BindingSource
    Private BScolors As BindingSource
    ''' <summary>
    ''' Rebuilt on every GetTransactions call over the VENDSTATEMENT DataTable and bound to
    ''' dgTransactions.
    ''' </summary>
    Private WithEvents BSap As BindingSource
    ''' <summary>
    ''' Set by the caller; when it equals "sServiceMain" the transaction history is not built.
    ''' </summary>
    Public ParentName As String
    Public WithEvents glcolors As MyGridLibrary.MyGridEdit
    ''' <summary>
    ''' The where clause compares the column with itself, so it applies no vendor filter;
    ''' dgColors_UserEscape uses this text only as the select command from which the command builder
    ''' derives COLORCHART's insert, update and delete statements.
    ''' </summary>
    Private SQCLRCHT As String = "select * from colorchart where vendnum = vendnum"

    ''' <summary>
    ''' Mode starts as NORM, the first member with value 0; btnNewVend_Click sets ISNEW and
    ''' btnDifVendor_Click sets NORM again. ISNEW makes name entry assign a number and copy primary
    ''' address lines to the remit fields.
    ''' </summary>
    Enum Modes
        NORM
        HIST
        ISNEW
    End Enum
    Private CalledBy As String
    Private Mode As Modes

    ''' <summary>
    ''' Called_By names the opening form; this class compares it with "frmAccountingMain", which
    ''' shows the AP balance and history grid, and "frmSalesMain", which hides the history grid. An
    ''' empty argument leaves CalledBy as Nothing, which VB string comparison treats like an empty
    ''' string.
    ''' </summary>
    Public Sub New(Optional ByVal Called_By As String = "")

        ' This class is the constructor. It runs any time class is instantiated.
        ' Called_By is an optional parameter. 
        ' If present, it sets Called_By to the name of the calling form. 
        ' If not supplied, Called_By is set equal to the null string.

        ' Intitialize the basic control structure
        InitializeComponent()

        ' If Called_By parameter is not supplied (by a calling program), leave CalledBy unset.
        If Called_By = "" Then
        Else
            ' Otherwise set it to the name of the calling form.
            CalledBy = Called_By
        End If
    End Sub

    Private Sub frmVendorMast_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' When this form is loaded, initialize these actual controls.
        dgColors.Visible = False


        ' lblTransactionsNote lies within the dgTransactions area, so it is what users see
        ' whenever the history grid is hidden.
        lblTransactionsNote.Text = "Note: Transactions only available" & vbCrLf & "from Accounting Program."
        If CalledBy = "frmSalesMain" Then
            dgTransactions.Visible = False
        End If
        btnNewVend.Enabled = True

    End Sub

    Private Sub frmVendorMast_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
    End Sub

    ''' <summary>
    ''' The vendor picker opens only after this form is on screen, so it can be placed relative to
    ''' this form's Left and Top.
    ''' </summary>
    Private Sub frmVendorMast_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' When the form has been shown go directly to find a vendor or add a vendor
        ReturnFromFindVend = True
        ' Owning the dialog keeps it above this form; the UserSelect and UserEscape handlers
        ' remove the ownership again.
        AddOwnedForm(FindVend)

        ' Tell the form when and where to display
        FindVend.Left = Me.Left + 80 ' relative to the parent
        FindVend.Top = Me.Top + 20 ' relative to the parent
        FindVend.Width = 400
        FindVend.Height = 200
        FindVend.ShowDialog()

    End Sub

    ''' <summary>
    ''' Escaping from the picker closes this whole form as well, since no vendor is loaded to edit.
    ''' </summary>
    Private Sub FindVend_UserEscape() Handles FindVend.UserEscape
        ' This code handles an escape exit from the find vendname window.

        ' First find out if the find window is still active (and it should).
        If FindVend IsNot Nothing Then
            ' Then close the FindVend form.
            FindVend.Close()

            ' And "forget" about it.
            RemoveOwnedForm(FindVend)

        End If
        ' Close the entire form.

        Me.Close()

    End Sub

    ''' <summary>
    ''' Loads the chosen vendor; the arguments arrive as Object and are converted to String by
    ''' assignment. AsignNum also calls this directly with a freshly inserted number, so it must
    ''' work when no dialog is showing.
    ''' </summary>
    Private Sub FindVend_UserSelect(ByVal _vendnum As Object, ByVal _vendname As Object, ByVal _vendtype As Object) Handles FindVend.UserSelect
        ' This code handles the exit from the findvend window. There are three arguments 
        ' passed with the exit - the vendor number, name and type.

        vendnum = _vendnum
        vendname = _vendname
        vendtype = _vendtype

        ' "Forget" about the owned and now closed, find vendor window form.
        RemoveOwnedForm(FindVend)

        ' Go to the primary address control on the form.
        txtPriAddress.Focus()

        ' First find out if the find window is still active (and it should).
        If FindVend IsNot Nothing Then
            ' Then close the FindVend form.
            FindVend.Close()

            ' And "forget" about it.
            RemoveOwnedForm(FindVend)

        End If

        'BEGIN READ DATABASE
        
        SQVEND = "Select vendnum,vendname,vendtype,priaddress,priaddress2,pricity,pristate,"
        SQVEND &= "prizip, rmtname, rmtaddress, rmtaddress2, rmtcity, rmtstate, rmtzip, faxnum, emailadr, "
        SQVEND &= "liabacct,vendtype,vendterms,title1,ph1,partsonly,legalmedicalrents,contact1, "
        SQVEND &= "apbal,invcutoff, iscorp,MultipleColor, vendmemo "

        SQVEND &= "FROM vendmast where vendnum = ?"
        ' Clearing first keeps vendmast to the single current vendor, which SaveAll relies on when
        ' it takes Rows(0).
        If DS.Tables.Contains("vendmast") Then DS.Tables("vendmast").Clear()
        Using CONN As OleDbConnection = GetConnection()
            CONN.Open()
            Using DAVEND As OleDbDataAdapter = GetDataAdapter(SQVEND, CONN)
                ' OLE DB placeholders are positional, so the single ? receives vendnum.
                DAVEND.SelectCommand.Parameters.AddWithValue("?", vendnum)
                DAVEND.Fill(DS, "vendmast")
            End Using
        End Using
        ' Bindings are added only on the first load; later loads refill the same table, and the
        ' existing bindings show the new row.
        BindVendMast()

        If ParentName <> "sServiceMain" Then GetTransactions()

        ' LoadTermsCombo and LoadLiabAct clear their lists before refilling them from SETUPTBL.
        LoadCmbVendType()
        LoadTermsCombo()
        LoadLiabAct()

        btnDifVendor.Visible = True

        ' Sets the colors button from the checkbox value that binding has just supplied.
        If chkMultipleColors.Checked = True Then
            btnShowColors.Visible = True
        Else
            btnShowColors.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Fills the type list from SETUPTBL rows whose GroupName is VENDTYPE, showing each row's
    ''' txtstr column.
    ''' </summary>
    Sub LoadCmbVendType()
        Dim SQ1 As String
        Using CONN As OleDbConnection = GetConnection()
            CONN.Open()
            ' Read from SETUPTBL - 'where groupname = VENDTYPE' populate cmbVendType
            SQ1 = "SELECT * FROM SETUPTBL WHERE GroupName = " & "'" & "VENDTYPE" & "'"
            Using cmd As OleDbCommand = GetCommand(SQ1, CONN)
                Using VendType_reader As OleDbDataReader = cmd.ExecuteReader()
                    Do While VendType_reader.Read()
                        cmbVendType.Items.Add(VendType_reader("txtstr"))
                    Loop
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Refills the terms list from SETUPTBL rows in the Terms group, using txtstr.
    ''' </summary>
    Sub LoadTermsCombo()
        Dim SQ1 As String
        Using CONN As OleDbConnection = GetConnection()
            CONN.Open()
            cmbVendTerms.Items.Clear()
            SQ1 = "SELECT * FROM SETUPTBL WHERE GroupName = " & "'" & "Terms" & "'"
            Using CMD As OleDbCommand = GetCommand(SQ1, CONN)
                Using RDR As OleDbDataReader = CMD.ExecuteReader()
                    Do While RDR.Read
                        cmbVendTerms.Items.Add(RDR("txtstr"))
                    Loop
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Each entry is txtstr2 and txtStr joined by a space, for example "2000 Accounts Payable". The
    ''' combo's Text is bound to vendmast.liabacct, so that whole joined string is what gets saved.
    ''' </summary>
    Sub LoadLiabAct()
        Dim SQ1 As String
        Using CONN As OleDbConnection = GetConnection()
            CONN.Open()
            cmbLiabAct.Items.Clear()
            SQ1 = "SELECT * FROM SETUPTBL WHERE GroupName = " & "'" & "LIABACCT" & "'"

            Using CMD As OleDbCommand = GetCommand(SQ1, CONN)
                Using rdr As OleDbDataReader = CMD.ExecuteReader()
                    Do While rdr.Read
                        cmbLiabAct.Items.Add(rdr("txtstr2") & " " & rdr("txtStr"))
                    Loop
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Saves and clears the current vendor, then opens a fresh picker, modal as in Shown; a failed
    ''' save stops it on the vendor as it is. The length test treats a vendor number longer than
    ''' three characters as a loaded vendor; numbers made by AsignNum, three letters plus three
    ''' digits, pass it.
    ''' </summary>
    Private Sub btnDifVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDifVendor.Click
        'Save previous vendor
        If Not IsDBNull(txtVendNum.Text) And Len(txtVendNum.Text) > 3 Then
            SaveAll()
            If Not SAVED Then Exit Sub
            DeleteAll()
        End If

        Me.Activate()
        ' The vendor picked next is an existing one; the finder's NEW sets ISNEW again.
        Mode = Modes.NORM
        FindVend = New dlgFindVend("ALL")

        ReturnFromFindVend = True
        AddOwnedForm(FindVend)

        ' Tell the form when and where to display
        FindVend.Left = Me.Left + 80 ' relative to the parent
        FindVend.Top = Me.Top + 20 ' relative to the parent
        FindVend.Width = 400
        FindVend.Height = 190
        FindVend.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sends the picker's new-vendor request through the same code as the button.
    ''' </summary>
    Private Sub FindVend_UserWantsNewVend(ByVal e As System.EventArgs) Handles FindVend.UserWantsNewVend
        btnNewVend_Click(Me, e)
    End Sub

    ''' <summary>
    ''' Once the previous vendor is saved (a failed save stops it on that vendor), switches to ISNEW,
    ''' so that the name entry handler calls AsignNum and copies primary address lines to the remit
    ''' fields.
    ''' </summary>
    Private Sub btnNewVend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewVend.Click
        'Save previous vendor
        If Not IsDBNull(txtVendNum.Text) And Len(txtVendNum.Text) > 3 Then
            SaveAll()
            If Not SAVED Then Exit Sub
            DeleteAll()
        End If
        Mode = Modes.ISNEW

        If FindVend IsNot Nothing Then
            ' Then close the FindVend form.
            FindVend.Close()
            ' And "forget" about it.
            RemoveOwnedForm(FindVend)
        End If
        ' The prompt is replaced by whatever text arrives through txtPriAddress_UsrEntry when the
        ' user finishes the name.
        txtVendname.Text = "Enter Customer Name or ESC"
        txtVendname.Focus()
    End Sub

    ''' <summary>
    ''' Mono's Close validates every child, and the AP balance box shows currency text ("$0.00",
    ''' or nothing for the sales menu) that its binding cannot read back, so the screen did not
    ''' close unless a save had just rewritten it; .NET's Close validates only the active control,
    ''' and so does this.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    ''' <summary>
    ''' Escape in the name box asks before closing; nothing is saved on that path.
    ''' </summary>
    Private Sub txtVendname_UsrEscape(ByVal Ctrl As Object) Handles txtVendname.UsrEscape
        If MsgBox("Close without saving", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Binds each control straight to a vendmast column through DS with "table.column" paths, so
    ''' every control follows the same current row.
    ''' </summary>
    Sub BindVendMast()
        ' This workaround prevents multiple data bindings from occuring
        If txtVendNum.DataBindings.Count > 0 Then Exit Sub

        Dim BSvendmast As New BindingSource
        BSvendmast.DataSource = DS
        BSvendmast.DataMember = "vendmast"

        chkMultipleColors.DataBindings.Add(New System.Windows.Forms.Binding("checked", DS, "vendmast.MultipleColor"))
        txtVendNum.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.vendnum"))
        chkIsCorp.DataBindings.Add(New System.Windows.Forms.Binding("checked", DS, "vendmast.iscorp"))
        txtVendname.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.vendname"))

        txtPriAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.priaddress"))
        txtPriAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.priaddress2"))
        txtPriCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.pricity"))
        txtPriState.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.pristate"))
        txtPriZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.prizip"))

        txtRmtAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.rmtaddress"))
        txtRmtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.rmtaddress2"))
        txtRmtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.rmtcity"))
        txtRmtState.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.rmtstate"))
        txtRmtZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.rmtzip"))

        txtFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.faxnum"))
        txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.emailadr"))
        chkPartsOnly.DataBindings.Add(New System.Windows.Forms.Binding("checked", DS, "vendmast.partsonly"))
        chkRents.DataBindings.Add(New System.Windows.Forms.Binding("checked", DS, "vendmast.legalmedicalrents"))
        txtContact1.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.contact1"))
        txtTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.title1"))
        txtPh1.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.ph1"))

        ' The three combos bind Text rather than a selected item, so whatever text they show is
        ' written to the column.
        cmbLiabAct.DataBindings.Add(New System.Windows.Forms.Binding("text", DS, "vendmast.liabacct"))
        cmbVendType.DataBindings.Add(New System.Windows.Forms.Binding("text", DS, "vendmast.vendtype"))
        cmbVendTerms.DataBindings.Add(New System.Windows.Forms.Binding("text", DS, "vendmast.vendterms"))
        txtApBal.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.apbal"))
        ' Only the accounting caller sees the AP balance, formatted as currency; for example,
        ' 1234.5 shows as $1,234.50 under US settings. Other callers see the box blank.
        If CalledBy = "frmAccountingMain" Then
            txtApBal.Text = Format(CDec(txtApBal.Text), "C2")
        Else
            txtApBal.Text = ""
        End If
        txtVendMemo.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.vendmemo"))
        txtInvCutOff.DataBindings.Add(New System.Windows.Forms.Binding("Text", DS, "vendmast.invcutoff"))

    End Sub

    ''' <summary>
    ''' Rebuilds the history grid in four steps. It empties the VENDSTATEMENT database table and
    ''' copies this vendor's purchasejour rows into it, plus CASHJOUR rows in HIST mode. It then
    ''' reads the table back sorted and computes a balance per row in memory. The balances live only
    ''' in DS and are not written to the table.
    ''' </summary>
    Private Sub GetTransactions()
        'BEGIN READ DATABASE

        Dim transnum As Decimal
        Dim unpaid As Double
        Dim DB As Double
        Dim CR As Double
        Dim REFNUM As String
        Dim SQILDAP As String
        Dim LINK As String
        Dim TBLREF As String
        Dim FoundRec As Boolean

        dgTransactions.AutoGenerateColumns = False
        ' The grid stays hidden during the rebuild and is shown again only for the accounting
        ' caller.
        dgTransactions.Visible = False
        Me.Refresh()
        ' Dropping the DataTable lets the Fill below create it again from the table's current
        ' rows.
        If DS.Tables.Contains("VENDSTATEMENT") Then
            DS.Tables.Remove("VENDSTATEMENT")
        End If

        If Not DS.Tables("VENDSTATEMENT") Is Nothing Then
            DS.Tables.Remove("VENDSTATEMENT")
        End If

        Using CONN As OleDbConnection = GetConnection()
            CONN.Open()
            'delete all records in VENDSTATEMENT
            SQ = "delete from VENDSTATEMENT"
            Using CMD As OleDbCommand = GetCommand(SQ, CONN)
                CMD.CommandText = SQ
                CMD.ExecuteNonQuery()
            End Using
        End Using
        ' Detaches the grid from the old rows before they are replaced.
        If Not BSap Is Nothing Then
            BSap.DataSource = Nothing
        End If
        dgTransactions.DataSource = Nothing

        Using CONN As OleDbConnection = GetConnection()
            CONN.Open()
            ' NORM leaves out purchases with PAYCODE Z; HIST takes all of the vendor's purchases.
            If Mode = Modes.NORM Then
                ' read purchasejour *****ACTVAL Equivalent to actval in others*****
                SQ = "select * from purchasejour where [vendnum] = ? and PAYCODE <> 'Z'"
            End If
            If Mode = Modes.HIST Then
                ' read purchasejour *****ACTVAL Equivalent to actval in others*****
                SQ = "select * from purchaseJOUR where [vendnum] = ?"
            End If

            Using CMD As OleDbCommand = GetCommand(SQ, CONN)
                If Mode <> Modes.ISNEW Then CMD.Parameters.AddWithValue("?", vendnum)
                Using Rdr As OleDbDataReader = CMD.ExecuteReader
                    Do While Rdr.Read()
                        With Rdr
                            ' A positive ACTVAL is a purchase that goes to DEBIT; for example, 250
                            ' gives debit 250 and credit 0. Zero or a negative value is a credit,
                            ' so -40 gives credit 40 and debit 0. The transtype column receives
                            ' "Purchase" or "Credit", while TblRef is always PURCHASEJOUR.
                            If .Item("ACTVAL") > 0 Then
                                unpaid = .Item("actval")
                                CR = 0.0
                                TBLREF = "Purchase"
                            Else
                                CR = .Item("actval") * -1
                                unpaid = 0.0
                                TBLREF = "Credit"
                            End If
                            'write each vendstatement record
                            SQILDAP = "insert into VENDSTATEMENT (JorNum,vendnum,transtype,TRANSDATE,"
                            SQILDAP &= "REFNUM,DEBIT,CREDIT, TblRef) values"
                            SQILDAP = SQILDAP & " (?,?,?,?,?,?,?,'PURCHASEJOUR')"
                            ' Parameters bind by order, so the AddWithValue calls must follow the
                            ' column list; appending an empty string turns null fields into empty
                            ' text.
                            Using CMD1 As OleDbCommand = GetCommand(SQILDAP, CONN)
                                CMD1.Parameters.AddWithValue("?", .Item("Jornum") & "")
                                CMD1.Parameters.AddWithValue("?", .Item("vendnum") & "")
                                CMD1.Parameters.AddWithValue("?", TBLREF)
                                CMD1.Parameters.AddWithValue("?", Format(.Item("Transdate"), "Short Date"))
                                CMD1.Parameters.AddWithValue("?", .Item("Transnum") & "")
                                CMD1.Parameters.AddWithValue("?", unpaid)
                                CMD1.Parameters.AddWithValue("?", CR)
                                CMD1.ExecuteNonQuery()
                            End Using
                        End With
                    Loop
                End Using
            End Using
        End Using

        If Mode = Modes.HIST Then
            'write CASH_RCVJOUR transactions from JourDatbases
            Using CONN1 As OleDbConnection = GetConnection()
                CONN1.Open()
                SQ = "select * from CASHJOUR where [SourceID] = ?"
                Using CMD As OleDbCommand = GetCommand(SQ, CONN1)
                    CMD.Parameters.AddWithValue("?", vendnum)
                    Using rdr As OleDbDataReader = CMD.ExecuteReader
                        Do While rdr.Read()
                            With rdr
                                TBLREF = "COHJOUR"
                                LINK = .Item("TypeRecv")
                                REFNUM = .Item("RefNum")
                                ' A positive receipt is a payment: 75 gives CREDIT 75, DEBIT 0 and
                                ' ACTVAL -75. A negative receipt becomes a debit: -20 gives DEBIT
                                ' 20, CREDIT 0 and ACTVAL 20.
                                If .Item("amtrecv") > 0 Then
                                    CR = .Item("amtrecv")
                                    unpaid = 0.0
                                    DB = .Item("amtrecv") * -1
                                Else
                                    unpaid = .Item("amtrecv") * -1
                                    DB = .Item("amtrecv") * -1
                                    CR = 0.0
                                End If
                                'write each vendstatement record
                                SQILDAP = "insert into VENDSTATEMENT (JorNum,vendNum,TRANSTYPE,LINK,TRANSDATE,"
                                SQILDAP &= "REFNUM,ACTVAL,DEBIT,CREDIT,TBLREF,UNPAID,paidinfull) values"
                                SQILDAP = SQILDAP & " (?,?,?,?,?,?,?,?,?,?,?,0)"
                                CMD.Connection = CONN1
                                CMD.CommandText = SQILDAP
                                ' The parameters are cleared and re-added in the order of the
                                ' insert's column list, since ? placeholders bind by position.
                                CMD.Parameters.Clear()
                                CMD.Parameters.AddWithValue("?", .Item("Jornum") & "")
                                CMD.Parameters.AddWithValue("?", .Item("SourceID") & "")
                                CMD.Parameters.AddWithValue("?", LINK)
                                CMD.Parameters.AddWithValue("?", .Item("LINK") & "")
                                CMD.Parameters.AddWithValue("?", Format(.Item("DateRecv"), "Short Date"))
                                CMD.Parameters.AddWithValue("?", REFNUM)
                                CMD.Parameters.AddWithValue("?", .Item("amtrecv") * -1)
                                CMD.Parameters.AddWithValue("?", unpaid)
                                CMD.Parameters.AddWithValue("?", CR)
                                CMD.Parameters.AddWithValue("?", TBLREF)
                                CMD.Parameters.AddWithValue("?", transnum)
                                CMD.ExecuteNonQuery()
                            End With
                        Loop
                    End Using
                End Using
            End Using
        End If
        SQ = "select * from VENDSTATEMENT order by TRANSDATE, TblRef DESC,JorNum"
        Using CONN2 As OleDbConnection = GetConnection()
            CONN2.Open()
            ' read the vendor statement
            SQ = "select * from VENDSTATEMENT order by TRANSDATE, TblRef DESC,JorNum"
            Using DA As OleDbDataAdapter = GetDataAdapter(SQ, CONN2)
                DA.Fill(DS, "VENDSTATEMENT")
            End Using
        End Using

        ' With no rows, the grid is re-shown only for the accounting caller, and the method
        ' returns before any binding.
        If DS.Tables("VENDSTATEMENT").Rows.Count = 0 Then
            FoundRec = False
            If CalledBy = "frmAccountingMain" Then
                'also fill only in Accounting Program.
                dgTransactions.Visible = True
                Me.Refresh()
                Exit Sub
            End If
        Else
            FoundRec = True

            'Transactions grid for history look-up is filled from below.
            BSap = New BindingSource
            BSap.DataSource = DS.Tables("VENDSTATEMENT")
            runningbal = 0
            BSap.MoveLast()
            BSap.Current("balance") = runningbal
            Do While BSap.Position >= 0
                'Debit transaction = purchase = positive
                'Credit transaction = cash = negative
                runningbal = runningbal - BSap.Current("Debit") + BSap.Current("Credit")

                ' Zeros are blanked only after the row's amounts have been added into runningbal,
                ' so the cells show empty instead of $0.00.
                If BSap.Current("Credit") = 0 Then BSap.Current("Credit") = DBNull.Value
                If BSap.Current("Debit") = 0 Then BSap.Current("Debit") = DBNull.Value

                ' Position 0 ends the loop here, because MovePrevious at the first row would not
                ' move and the loop would repeat.
                If BSap.Position = 0 Then Exit Do
                BSap.MovePrevious()
                BSap.Current("balance") = runningbal
            Loop
            ' Leaves the newest row current and clears the selection, so no row is highlighted.
            BSap.MoveLast()
            dgTransactions.AutoGenerateColumns = False
            dgTransactions.DataSource = BSap
            dgTransactions.ClearSelection()
            If CalledBy = "frmAccountingMain" Then
                'also fill only in Accounting Program.
                dgTransactions.Visible = True
                Me.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves every text box's UsrEntry: er is the text the user entered, which is
    ''' written back to the box before focus moves on. The order is name, type, primary address
    ''' lines, fax, email, contact, title, phone, terms, cut-off, liability account, offset, memo;
    ''' Enter in the combos continues the chain through cmbVendTerms_KeyDown.
    ''' </summary>
    Private Sub txtPriAddress_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtPriAddress.UsrEntry, _
    txtVendname.UsrEntry, txtPriAddress2.UsrEntry, txtPriCity.UsrEntry, txtPriState.UsrEntry, txtPriZip.UsrEntry, txtRmtAddress.UsrEntry, txtRmtAddress2.UsrEntry, txtRmtCity.UsrEntry, _
    txtRmtState.UsrEntry, txtRmtZip.UsrEntry, txtFax.UsrEntry, txtEmail.UsrEntry, txtContact1.UsrEntry, _
    txtTitle.UsrEntry, txtPh1.UsrEntry, txtInvCutOff.UsrEntry, _
    txtOffSet1.UsrEntry

        Select Case Ctrl.name
            Case "txtVendname"
                txtVendname.Text = er
                vendname = er
                ' For a new vendor, the typed name immediately gets a number and a database row
                ' via AsignNum, which reloads the form through FindVend_UserSelect.
                If Mode = Modes.ISNEW AndAlso Len(txtVendNum.Text) <= 3 Then
                    AsignNum(er)
                End If
                cmbVendType.Focus()
            Case "txtPriAddress"
                txtPriAddress.Text = er
                ' New vendors get each primary address line copied to the matching remit box and
                ' its column (the box is never left, so its binding would not save it); existing
                ' vendors keep their remit address.
                If Mode = Modes.ISNEW Then txtRmtAddress.Text = er : DS.Tables("vendmast").Rows(0).Item("rmtaddress") = er
                txtPriAddress2.Focus()
            Case "txtPriAddress2"
                txtPriAddress2.Text = er
                If Mode = Modes.ISNEW Then txtRmtAddress2.Text = er : DS.Tables("vendmast").Rows(0).Item("rmtaddress2") = er
                txtPriCity.Focus()
            Case "txtPriCity"
                txtPriCity.Text = er
                If Mode = Modes.ISNEW Then txtRmtCity.Text = er : DS.Tables("vendmast").Rows(0).Item("rmtcity") = er
                txtPriState.Focus()
            Case "txtPriState"
                txtPriState.Text = er
                If Mode = Modes.ISNEW Then txtRmtState.Text = er : DS.Tables("vendmast").Rows(0).Item("rmtstate") = er
                txtPriZip.Focus()
            Case "txtPriZip"
                txtPriZip.Text = er
                If Mode = Modes.ISNEW Then txtRmtZip.Text = er : DS.Tables("vendmast").Rows(0).Item("rmtzip") = er
                txtFax.Focus()
            Case "txtFax"
                txtFax.Text = er
                txtEmail.Focus()
            Case "txtEmail"
                txtEmail.Text = er
                txtContact1.Focus()
            Case "txtContact1"
                txtContact1.Text = er
                txtTitle.Focus()
            Case "txtTitle"
                txtTitle.Text = er
                txtPh1.Focus()
            Case "txtPh1"
                txtPh1.Text = er
                cmbVendTerms.Focus()
            Case "cmbVendTerms"
                cmbVendTerms.Text = er
                txtInvCutOff.Focus()
            Case "txtInvCutOff"
                txtInvCutOff.Text = er
                cmbLiabAct.Focus()
            Case "txtOffSet1"
                txtOffSet1.Text = er
                txtVendMemo.Focus()
        End Select

    End Sub

    ''' <summary>
    ''' Both the save button and the X run this. With no vendor loaded, the form simply closes.
    ''' Otherwise type, terms and liability account must be non-empty, and the form stays open when
    ''' a check or the save fails.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click, btnExitIcon.Click
        ' Check data entry and SAVE VENDMAST.
        ' Then close form.
        If DS.Tables("VENDMAST") Is Nothing Then
            Me.Close()
            Exit Sub
        End If

        If IsDBNull(cmbVendType.Text) Or Len(cmbVendType.Text) = 0 Then
            MsgBox("VendType Field is Required")
            Exit Sub
        End If

        If IsDBNull(cmbVendTerms.Text) Or Len(cmbVendTerms.Text) = 0 Then
            MsgBox("VendTerms Field is Required")
            Exit Sub
        End If

        If IsDBNull(cmbLiabAct.Text) Or Len(cmbLiabAct.Text) = 0 Then
            MsgBox("A Default Liabiltiy Account is Required")
            Exit Sub
        End If

        ' A successful pass through the checks ends with a save, and the form closes once it is saved.
        SaveAll()
        If Not SAVED Then Exit Sub
        Me.Close()
    End Sub

    ''' <summary>
    ''' Requires vendmast to hold the loaded vendor in row 0, as FindVend_UserSelect leaves it.
    ''' </summary>
    Sub SaveAll()
        'pass record to vendmast datatable
        ' when saving, beginedit()
        Dim DR As DataRow

        DR = DS.Tables("vendmast").Rows(0)
        ' BeginEdit followed by EndEdit commits any pending edit on the row, so its RowState is
        ' final before Update reads it.
        DR.BeginEdit()
        DR.EndEdit()

        SAVED = False
        Try
            'WRITE DR RECORD TO VENDMAST*************************************************************************************************************
            Using CONN As OleDbConnection = GetConnection()
                CONN.Open()
                ' Reusing SQVEND gives the command builder the same columns the row was loaded
                ' with, from which it generates the UPDATE. Update writes only changed rows and
                ' returns how many it wrote.
                Using CMD As OleDbCommand = GetCommand(SQVEND, CONN)
                    CMD.Parameters.AddWithValue("?", vendnum)
                    Using DA As OleDbDataAdapter = New OleDbDataAdapter(CMD)
                        Dim CMDBLDR As OleDbCommandBuilder = New OleDbCommandBuilder(DA)
                        'TRANSFER FORM.DS.TABLE VENDMAST TO VENDMAST
                        Dim RC As Integer = DA.Update(DS.Tables("vendmast"))
                        SAVED = True
                        If RC > 0 Then
                            'UPDATE Success
                        Else
                            'UPDATE Failed
                        End If

                    End Using
                End Using
            End Using

        Catch er As SystemException
            ' Errors are reported in a message box and not rethrown; SAVED stays False.
            MsgBox("Error DESCRIPTION = " & Err.Description & "SOURCE = " & Err.Source)

        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Blanks top-level TextBox and ComboBox controls, including derived ones, and the corp and
    ''' parts checkboxes, and empties the statement rows and grid. The vendmast row stays in DS
    ''' until the next load refills it.
    ''' </summary>
    Sub DeleteAll()
        'Clear the form controls
        Dim ctl As Control
        For Each ctl In Me.Controls
            If TypeOf ctl Is TextBox Then ctl.Text = ""
            If TypeOf ctl Is ComboBox Then ctl.Text = ""
            chkIsCorp.Checked = False
            chkPartsOnly.Checked = False
            If Not DS.Tables("vendstatement") Is Nothing Then
                DS.Tables("vendstatement").Rows.Clear()
            End If
            'Empty out the transaction tables
            dgTransactions.DataSource = Nothing
            dgTransactions.Rows.Clear()
        Next
    End Sub

    Sub AsignNum(ByVal billname As String)
        'EXTRACT 1ST THREE LETTERS AND MAKE THE VENDNUM.
        Dim Lastnum As Integer
        Dim Trystr As String
        Dim Tryid As String
        Dim ID As Boolean

        Dim idx As String
        Dim CUSTNUM As BindingSource
        'GET VENDOR NUMBERS FROM VENDMAST
        ID = True

        Using CONN As OleDbConnection = GetConnection()
            CONN.Open()
            SQ = "select vendnum from VendMast"
            Using DA As OleDbDataAdapter = GetDataAdapter(SQ, CONN)

                ' Tell DA to fill up tble in DS
                DA.Fill(DS, "IDSEARCH")
            End Using
        End Using

        CUSTNUM = New BindingSource
        CUSTNUM.DataSource = DS.Tables("IDSEARCH")

        ' A number is the name's first three letters in upper case plus a three-digit counter,
        ' tried from 001 upward until VendMast has no such number. "Acme Supply" gives ACM001, or
        ' ACM002 if ACM001 exists. A two-letter name gives something like AL001, and past 999 the
        ' counter is not padded, giving ACM1000.
        Trystr = UCase(Mid(billname, 1, 3))
        Lastnum = 0
        idx = Lastnum
        Tryid = Trystr & "00" & idx
        Do While ID
            Lastnum = Lastnum + 1
            idx = Lastnum
            Select Case Len(idx)
                Case 1
                    idx = "00" & idx
                Case 2
                    idx = "0" & idx
                Case 3
                    idx = "" & idx
            End Select
            Tryid = Trystr & idx
            CUSTNUM.MoveFirst()
            ' Find returns -1 when no loaded row has that VendNum, which ends the search with
            ' Tryid unused.
            If CUSTNUM.Find("VendNum", Tryid) = -1 Then ID = False
        Loop
        ' Clearing lets the next call refill IDSEARCH from scratch instead of appending to old
        ' numbers.
        DS.Tables("IDSEARCH").Clear()
        'create a new vendor record so it can pass validations
        SQ = "insert into VendMast (VendNum,VendName,RmtName,VendType,VendTerms,APBal,PARTSONLY,ISCORP,legalmedicalrents) values "
        SQ = SQ & "(?,?,?,'" & "OTHER" & "','" & "COD" & "',0,0,0,0)"
        Using CONN As OleDbConnection = GetConnection()
        CONN.Open()
        CMD.Connection = CONN
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("?", Tryid)
        CMD.Parameters.AddWithValue("?", vendname)
        CMD.Parameters.AddWithValue("?", vendname)
        CMD.ExecuteNonQuery()
        CONN.Close()
        End Using
        txtVendNum.Text = Tryid

        SV = "**The Vendor name and number have been permanently "
        SV = SV & "recorded. You may now enter all other "
        SV = SV & "applicable information on this Vendor."
        MsgBox(SV)
        ' Reloads the new vendor as if it had been picked in the dialog, which binds it, builds
        ' its history and fills the combos.
        FindVend_UserSelect(Tryid, vendname, "Dealer")

    End Sub

    ''' <summary>
    ''' Enter moves focus to the field that follows each combo; any other key shows a message and
    ''' opens the list, so values are chosen from the list rather than typed.
    ''' </summary>
    Private Sub cmbVendTerms_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbVendTerms.KeyDown, cmbLiabAct.KeyDown, cmbVendType.KeyDown
        'Test for return key
        If e.KeyData = Keys.Enter Then
            'If so, which control is seeing the keypress?
            Dim CtrlName As String = CType(sender, ComboBox).Name
            Select Case CtrlName
                Case "cmbVendTerms"
                    txtInvCutOff.Focus()
                Case "cmbLiabAct"
                    txtOffSet1.Focus()
                Case "cmbVendType"
                    txtPriAddress.Focus()
            End Select
        Else
            MsgBox("Select from Available Options.")
            sender.DroppedDown = True
        End If
    End Sub

    Private Sub cmbVendType_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVendTerms.DropDownClosed, cmbLiabAct.DropDownClosed, cmbVendType.DropDownClosed
        'Which control closed its list?
        Dim CtrlName As String = CType(sender, ComboBox).Name
        Select Case CtrlName
            Case "cmbLiabAct"

            Case "cmbVendTerms"

            Case "cmbVendType"

        End Select
    End Sub

    Private Sub chkMultipleColors_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMultipleColors.CheckedChanged
        ' The colors button is visible exactly while the vendor is marked as having multiple
        ' colors.
        If chkMultipleColors.Checked = True Then
            btnShowColors.Visible = True
        Else
            btnShowColors.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reloads this vendor's COLORCHART rows into DS and binds them to dgColors. Because dgColors
    ''' does not let users add rows, an empty chart gets one blank row through dgColors_UserAddRow,
    ''' so there is a cell to type in.
    ''' </summary>
    Private Sub LoadColors()
        glcolors = New MyGridLibrary.MyGridEdit
        glcolors.Rows.Clear()

        If DS.Tables.Contains("COLORCHART") Then DS.Tables("COLORCHART").Clear()
        Using CONN As OleDbConnection = GetConnection()
            CONN.Open()
            Dim SQCOLORS As String = "select * from colorchart where vendnum = ?"
            Using DACOLORS As OleDbDataAdapter = GetDataAdapter(SQCOLORS, CONN)
                DACOLORS.SelectCommand.Parameters.AddWithValue("?", vendnum)
                DACOLORS.Fill(DS, "COLORCHART")
            End Using
        End Using

        BScolors = New BindingSource
        BScolors.Clear()
        BScolors.DataSource = DS.Tables("COLORCHART")
        dgColors.DataSource = BScolors
        If dgColors.Rows.Count = 0 Then
            dgColors_UserAddRow(0)
        End If
    End Sub

    ''' <summary>
    ''' Swaps the history grid for the color grid and puts instructions in lblColors. Hiding the X
    ''' and disabling save leaves Escape in the grid, handled by dgColors_UserEscape, as the way
    ''' back.
    ''' </summary>
    Private Sub btnShowColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowColors.Click
        Dim SQSAP As String

        SQSAP = "select * from colorchart where vendnum = vendnum"

        LoadColors()

        glcolors = New MyGridLibrary.MyGridEdit
        glcolors.Visible = True

        SV = "To add a color, just enter its name in an empty cell. Abbreviate to 5 characters or less." & vbCrLf
        SV = SV & "To delete a color, click on its record button and then press SHIFT/DELETE." & vbCrLf
        SV = SV & "When finished, press ESCAPE " & vbCrLf

        lblColors.Text = SV
        lblColors.Visible = True
        btnExitIcon.Visible = False
        btnSave.Enabled = False

        dgTransactions.Visible = False
        dgColors.Visible = True
        dgColors.Focus()
        ' With more than one color, the last one is made current and an Enter keystroke is sent to
        ' the focused grid.
        If dgColors.Rows.Count > 1 Then
            BScolors.MoveLast()
            SendKeys.Send("{Enter}")
        End If

        dgColors.EditMode = DataGridViewEditMode.EditOnEnter
    End Sub

    ''' <summary>
    ''' er is the grid row index, whose bound row is deleted (a saved row deleted before stays in the
    ''' table but leaves the grid); Delete marks the row so the next Update sends a DELETE for it, or
    ''' simply drops it if it was never saved. The edit is ended first and begun afresh after, on
    ''' the row that takes the deleted one's place, as .NET does; Mono would leave an empty edit
    ''' there that Escape writes into that row.
    ''' </summary>
    Private Sub dgColors_UserDel(ByVal er As Integer) Handles dgColors.UserDel
        dgColors.EndEdit()
        CType(BScolors(er), DataRowView).Row.Delete()
        dgColors.CancelEdit() : dgColors.BeginEdit(True)
    End Sub

    ''' <summary>
    ''' Restores the normal view first, then commits and saves the color table.
    ''' </summary>
    Private Sub dgColors_UserEscape(ByVal sender As Object) Handles dgColors.UserEscape
        Dim dr As DataRow
        Dim ColorName As String

        Dim cb As OleDbCommandBuilder

        lblColors.Visible = False

        If CalledBy = "frmAccountingMain" Then
            'also fill only in Accounting Program.
            dgTransactions.Visible = True
            Me.Refresh()
        End If
        dgColors.Visible = False
        btnExitIcon.Visible = True
        btnSave.Enabled = True
        btnSave.Focus()

        ' Ends the edit on the first row so typed values are committed before Update; with no row
        ' left (the one LoadColors gives an empty chart deleted too) there is nothing to save.
        If DS.Tables("COLORCHART").Rows.Count = 0 Then Exit Sub
        DS.Tables("COLORCHART").Rows(0).EndEdit()

        dgColors.DataSource = Nothing
        dgColors.Rows.Clear()

        ' Rows left without a name are renamed "delete" so they are saved like the others and then
        ' removed by the statement at the end. Deleted rows are skipped because their values
        ' cannot be read.
        For Each dr In DS.Tables("COLORCHART").Rows
            If dr.RowState <> DataRowState.Deleted Then
                ColorName = dr.Item("ColorName") & ""
                If ColorName = "" Then dr.Item("ColorName") = "delete"
            End If
        Next

        ' A deleted first row cannot be edited; Update sends its DELETE as it is.
        dr = DS.Tables("COLORCHART").Rows(0)
        If dr.RowState <> DataRowState.Deleted Then
            dr.BeginEdit()
            dr.EndEdit()
        End If

        Using CONN As OleDbConnection = GetConnection()
            CONN.Open()
            ' SQCLRCHT only gives the builder the COLORCHART columns; Update then sends inserts,
            ' updates and deletes according to each row's state.
            Using CMD As OleDbCommand = GetCommand(SQCLRCHT, CONN)
                Using DA As New OleDbDataAdapter(CMD)
                    cb = New OleDbCommandBuilder(DA)
                    Dim RC As Integer = DA.Update(DS.Tables("COLORCHART"))
                    If RC > 0 Then
                        'UPDATE Success
                    Else
                        'UPDATE Failed
                    End If
                End Using
            End Using
        End Using
        Using CONN1 As OleDbConnection = GetConnection()
            CONN1.Open()
            ' Removes every COLORCHART row named "delete", whichever vendor it belongs to.
            SQ = "delete from COLORCHART where ColorName = 'delete'"
            Using CMD As OleDbCommand = GetCommand(SQ, CONN1)
                CMD.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Appends an empty row and stamps it with the current vendnum, so its insert belongs to this
    ''' vendor. RowNum must be the grid index of that new row, as when LoadColors passes 0 for an
    ''' empty table; the grid's current cell then moves to it.
    ''' </summary>
    Private Sub dgColors_UserAddRow(ByVal RowNum As Integer) Handles dgColors.UserAddRow
            
        ' Create a new row
        Dim dr As DataRow = DS.Tables("COLORCHART").NewRow
        DS.Tables("COLORCHART").Rows.Add(dr) 'insert record to data table.

        'Assign the vendor number to this color record
        dr.Item("Vendnum") = vendnum

        dgColors.CurrentCell = dgColors.Item(0, RowNum)

    End Sub

End Class
