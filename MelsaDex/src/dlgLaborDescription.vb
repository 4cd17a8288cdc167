Imports MyGridLibrary
Imports System.Data
Imports System.Data.OleDb
''' <summary>
''' Runs a contains-match lookup on ITEMLIST when the form is first shown, binds the rows to the
''' grid, and passes the grid's select or escape on to the owner as usrSelLabor or usrBuggedOut. The
''' constructor stores the search text and the upper-cased type. Both the query and the column read
''' on selection branch on that type. SEARCH reports a part number; FREIGHT and SERVICE report part
''' names from rows whose PARTNO equals the type word.
''' </summary>
Public Class dlgLaborDescription
    Dim SQ As String
    Dim CMD As New OleDbCommand
    Dim DA As New OleDbDataAdapter
    Dim DS As New DataSet
    Public SrchStr As String
    Public Event usrSelLabor(ByVal er As String)
    Public Event NoMatch()
    Public Event usrBuggedOut()
    Public TypePart As String

    Public Sub New(ByVal Srch_Str As String, ByVal Type_Part As String)
        'Type_Part can be:
        '   Search for Descriptions --> To Build Reports from Invoice
        '   Freight for Freight (FR) Descriptions
        '   Service for Service Descriptions
        InitializeComponent()

        SrchStr = Srch_Str          'Search String user typed
        ' Upper-casing lets "Freight" or "service" match the Case labels and the later
        ' comparisons.
        TypePart = UCase(Type_Part)
        MyGridSelect2.AutoGenerateColumns = True
    End Sub

    Private Sub dlgLaborDescription_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        'Surround Data Adapter, SQL and Connection within a USING so that it automatically disposes of the adapter/sql when done
        Using CN As OleDbConnection = GetConnection()
            CN.Open()

            'First, create the SQL Select String and then
            Select Case TypePart
                Case "SEARCH"           'All descriptions.  Typically performed on a SEARCH LABOR event
                    SQ = "SELECT partno,partname FROM ITEMLIST WHERE PartName like ?"
                Case "FREIGHT"
                    ' TypePart is already upper case here, so only rows whose PARTNO is FREIGHT
                    ' qualify.
                    SQ = "SELECT partname FROM ITEMLIST WHERE PARTNO = '" & TypePart & "' AND PartName like ?"
                Case "SERVICE"
                    SQ = "SELECT partname FROM ITEMLIST WHERE PARTNO = '" & TypePart & "' AND PartName like ?"
            End Select

            '2.  Define how the SQL will run
            CMD.Connection = CN
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            ' Wildcards on both sides make a contains match: typing bolt binds %bolt%, which
            ' matches "Hex bolt 5mm".
            CMD.Parameters.AddWithValue("?", "%" & SrchStr & "%")
            DA.SelectCommand = CMD
            DA.Fill(DS, "itemlist")
        End Using

        ' With no rows the grid is never bound, and the message leaves the user to press ESC.
        If DS.Tables("itemlist").Rows.Count = 0 Then
            MsgBox("No values match your entry. Try again or press ESC")
            Exit Sub
        End If

        If True Then
            MyGridSelect2.DataSource = DS.Tables("itemlist")           'Then 3.  Link the dataset created above to the DataGridView
            ' Widths follow the query's column list: SEARCH has two columns (100 + 225), the
            ' others only partname (325), and both totals fit the 350-wide grid.
            If TypePart = "SEARCH" Then
                MyGridSelect2.Columns("PartNo").Width = 100
                MyGridSelect2.Columns("PartName").Width = 225
            Else
                MyGridSelect2.Columns("PartName").Width = 325
            End If
            MyGridSelect2.Focus()
            MyGridSelect2.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            MyGridSelect2.Show()
        End If
    End Sub

    Private Sub MyGridSelect2_UserEscape() Handles MyGridSelect2.UserEscape
        RaiseEvent usrBuggedOut()
    End Sub

    Private Sub MyGridSelect2_UserSelect(ByVal er As Integer) Handles MyGridSelect2.UserSelect
        'This Event acts on both SEARCH and SERVICE and FREIGHT SELECT
        Dim er2 As String = "" 'return value

        ' The column read must be one the query returned, since FREIGHT and SERVICE rows carry no
        ' partno.
        If TypePart = "SEARCH" Then     'Different part of grid gets looked at
            er2 = MyGridSelect2.Rows(er).Cells("PartNo").Value.ToString
        Else                    'Actually, SERVICE and FREIGHT get value in exchange for part (although PartType is Part No)
            er2 = MyGridSelect2.Rows(er).Cells("PartName").Value.ToString
        End If

        RaiseEvent usrSelLabor(er2)
    End Sub
End Class
