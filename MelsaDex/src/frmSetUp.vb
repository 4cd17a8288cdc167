Imports System.Data.OleDb
Imports System.ServiceProcess

''' <summary>
''' Each load button fills the shared DataSet table with one group of SETUPTBL rows and records the
''' query and view; the save button reuses both, so a load must come before a save.
''' </summary>
Public Class frmSetUp
    ''' <summary>
    ''' Holds the last load query; the save rebuilds its adapter from it so the generated UPDATE
    ''' targets the same columns, keyed on ID.
    ''' </summary>
    Private SQUNIVERSAL As String
    Private BSsetup As New BindingSource()
    Private DS As New DataSet()
    ''' <summary>
    ''' Set to "EMAIL" or "CustomerData" by the load buttons; only "EMAIL" triggers the service
    ''' restart after saving.
    ''' </summary>
    Private ViewType As String


    Private Sub btnCompanyData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompanyData.Click
        ViewType = "CustomerData"
        SQUNIVERSAL = "SELECT ID, TXTSTR, TXTSTR2 FROM SETUPTBL WHERE GroupName = 'COMPANY INFO'"
        Using myConnection As OleDbConnection = GetConnection()
            myConnection.Open()
            Using daF As OleDbDataAdapter = GetDataAdapter(SQUNIVERSAL, myConnection)
                ' Clearing keeps the table and its columns but drops the previous group's rows and
                ' any unsaved edits, so Fill does not append to them.
                If DS.Tables("SETUPTBL") IsNot Nothing Then DS.Tables("SETUPTBL").Clear()
                daF.Fill(DS, "SETUPTBL")
                BSsetup.DataSource = DS.Tables("SETUPTBL")
                dgSetup.DataSource = BSsetup
                ' Puts the cursor in the editable DATA column; Rows(0) throws if the group returns
                ' no rows.
                dgSetup.CurrentCell = dgSetup.Rows(0).Cells(1)
                dgSetup.Focus()
            End Using
        End Using

    End Sub

    Private Sub btnEMAIL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMAIL.Click
        ViewType = "EMAIL"
        SQUNIVERSAL = "SELECT ID, TXTSTR, TXTSTR2 FROM SETUPTBL WHERE GroupName = 'EMAIL'"
        Using myConnection As OleDbConnection = GetConnection()
            myConnection.Open()
            Using daF As OleDbDataAdapter = GetDataAdapter(SQUNIVERSAL, myConnection)
                If DS.Tables("SETUPTBL") IsNot Nothing Then DS.Tables("SETUPTBL").Clear()
                daF.Fill(DS, "SETUPTBL")
                BSsetup.DataSource = DS.Tables("SETUPTBL")
                dgSetup.DataSource = BSsetup
                dgSetup.CurrentCell = dgSetup.Rows(0).Cells(1)
                dgSetup.Focus()
            End Using
        End Using

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Using myConnection As OleDbConnection = GetConnection()
            myConnection.Open()

            If DS.Tables("SETUPTBL") IsNot Nothing Then
                ' Commits the value still being edited in the current cell, and its row, before
                ' Update reads the table.
                dgSetup.EndEdit()
                BSsetup.EndEdit()

                Using daF As OleDbDataAdapter = GetDataAdapter(SQUNIVERSAL, myConnection)
                    ' The builder attaches itself to the adapter and derives its UPDATE from the
                    ' SELECT, which needs the ID key column.
                    Dim commandBuilder As OleDbCommandBuilder = New OleDbCommandBuilder(daF)
                    Try
                        daF.Update(DS.Tables("SETUPTBL"))
                    Catch ex As Exception
                        MsgBox("Failed to update: " & ex.Message)
                    End Try
                End Using
            Else
                MsgBox("No email settings loaded to save")
            End If

            ' The restart runs even if the update above failed, since that error is only shown in
            ' a message.
            If ViewType = "EMAIL" Then
                Try
                    Using mailService As New ServiceController("WSUTPM")
                        If mailService.Status = ServiceControllerStatus.Running Then
                            mailService.Stop()
                            ' WaitForStatus throws a timeout exception after 10 seconds, which the
                            ' Catch below reports instead of starting the service.
                            mailService.WaitForStatus(ServiceControllerStatus.Stopped, TimeSpan.FromSeconds(10))
                        End If

                        mailService.Start()
                        mailService.WaitForStatus(ServiceControllerStatus.Running, TimeSpan.FromSeconds(10))
                        MsgBox("Service restarted with new email settings")
                    End Using
                Catch ex As Exception
                    MsgBox("Error restarting service: " & ex.Message)
                End Try
            End If
        End Using

    End Sub

End Class
