Imports System
Imports MyCtrlLibrary
Imports clsAllReports
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Public Class dlgUpdateInv
    Public vendnum As String
    Public vendname As String
    Dim LclPartNum As String
    Dim LclVendtype As String
    Dim LclCalledBy As String
    ''' <summary>
    ''' CMD, DA and DS are shared by the load and save handlers, so the save reuses the table and
    ''' command filled when the part was picked.
    ''' </summary>
    Dim CMD As New OleDb.OleDbCommand()
    Private WithEvents DA As New OleDb.OleDbDataAdapter
    Dim DS As New DataSet()
    Dim SQpart As String
    Dim SQ As String
    Dim WithEvents CmdBldr As New OleDb.OleDbCommandBuilder
    Dim VendType As String
    Dim SysPartId As Long
    Dim WithEvents FindPart As dlgFindPart3


    Private Sub dlgUpdateInv_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        FindPart = New dlgFindPart3("dlgUpdateInv", vendnum, vendname, "na")
        FindPart.Left = Me.Left
        FindPart.Top = Me.Top
        FindPart.Width = 390
        FindPart.Height = 225

        FindPart.Show()
    End Sub

    ''' <summary>
    ''' er is the syspartid of the part chosen in the search dialog; it is kept in SysPartId and
    ''' used in the select below.
    ''' </summary>
    Private Sub FindPart_usrSelectedPart(ByVal er As Integer) Handles FindPart.usrSelectedPart

        Dim obj As Object


        For Each obj In Me.Controls  ' Try all of the textboxes

            If TypeOf obj Is System.Windows.Forms.TextBox Or TypeOf obj Is System.Windows.Forms.ComboBox Then

                obj.Enabled = True

            End If

        Next


        SysPartId = er

        FindPart.Close()

        ' Clearing the old rows before Fill keeps the chosen part at Rows(0); otherwise a second
        ' pick would add a row and Rows(0) would still hold the first part.
        If DS.Tables("inventory") Is Nothing = False Then

            DS.Tables("inventory").Rows.Clear()

        End If

        For Each obj In Me.Controls
           
            If TypeOf obj Is TextBox Then
                obj.text = ""
            End If
        Next

        ' SQ is kept in the field because the save handler sets it on CMD again.
        SQ = "select * from inventory where syspartid = " & er

        CMD.Connection = CONN
        CONN.Open()

        Try
            CMD.CommandText = SQ

            DA.SelectCommand = CMD

            DA.Fill(DS, "inventory")
        Finally
            CONN.Close()
        End Try

        ' Fill must have returned a row, since Rows(0) throws when the table is empty.
        With DS.Tables("inventory").Rows(0)

            Me.txtPartNum.Text = .Item("partno")
            Me.txtOldInv.text = .Item("onhand")
            Me.txtUnitMeas.Text = .Item("unitmeas")

        End With

        Me.txtNewInventory.Focus()

    End Sub

    Private Sub txtNewInventory_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtNewInventory.UsrEntry

        Me.txtNewInventory.Text = er

        ' Setting onhand only changes the row in DS; the database is written by DA.Update below.
        DS.Tables("inventory").Rows(0).Item("onhand") = Me.txtNewInventory.Text

        CONN.Open()

        DS.Tables("inventory").Rows(0).EndEdit()
        CMD.CommandText = SQ
        DA.SelectCommand = CMD
        ' The command builder builds the UPDATE from the select in SQ, so SQ must still be the
        ' query that filled the table.
        CmdBldr.DataAdapter = DA
        CmdBldr.RefreshSchema()
        ' Any error from the update is caught and shown to the user, and the search still reopens.
        Try
            DA.Update(DS.Tables("inventory"))
            DS.Tables("inventory").AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        CONN.Close()

        ' A new search dialog is opened for the next part; its selection calls
        ' FindPart_usrSelectedPart again.
        FindPart = New dlgFindPart3("dlgupdateinv", vendnum, vendname, "na")
        FindPart.Left = Me.Left
        FindPart.Top = Me.Top
        FindPart.Width = 390
        FindPart.Height = 225

        FindPart.Show()

    End Sub

End Class
