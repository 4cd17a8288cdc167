Imports System.Data.OleDb

''' <summary>
''' Runs the statement typed in txtSql and shows or changes data through one DataSet table. Both run
''' buttons store the text in SQ and copy it to the clipboard. The save button reuses whichever
''' statement ran last as the select command from which the command builder derives its update
''' statements, so the query must be run before saving.
''' </summary>
Public Class SQL
    Private SQ As String
    Private CMD As New OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    Private DS As New DataSet
    Private CMDBldr As OleDbCommandBuilder = New OleDbCommandBuilder(DA)
    Private WithEvents CtrlBinder As BindingSource

    Private Sub SQL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgSQL.AutoGenerateColumns = True
    End Sub

    Private Sub runsql_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles runsql.Click
        SQ = txtSql.Text
        Clipboard.SetText(txtSql.Text)
        Using UsingConnection As OleDbConnection = GetConnection()
            UsingConnection.Open()
            Using UsingAdapter As OleDbDataAdapter = GetDataAdapter(SQ, UsingConnection)
                ' Each run gets a new UnivTbl, so the grid shows only this query's rows and columns.
                If DS.Tables.Contains("UnivTbl") Then DS.Tables.Remove("UnivTbl")
                UsingAdapter.Fill(DS, "UnivTbl")
            End Using
        End Using
        dgSQL.DataSource = DS.Tables("UnivTbl")
    End Sub

    Private Sub lblMyExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMyExit.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        dgSQL.EndEdit()
        CMD.Connection = CONN
        CMD.CommandText = SQ
        DA.SelectCommand = CMD
        CMDBldr.DataAdapter = DA
        ' Makes the builder regenerate its commands from the current SQ instead of a previously
        ' cached schema.
        CMDBldr.RefreshSchema()
        Try
            DA.Update(DS.Tables("univtbl"))
            DS.Tables("univtbl").AcceptChanges()
        Catch ex As Exception
            MsgBox("Failed to update: " & ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Overwrites SQ, so a later save uses this statement.
        SQ = txtSql.Text
        Clipboard.SetText(txtSql.Text)
        Using UsingConnection As OleDbConnection = GetConnection()
            UsingConnection.Open()
            Using UsingCommand As OleDbCommand = GetCommand(SQ, UsingConnection)
                UsingCommand.CommandText = SQ
                UsingCommand.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
