Imports System.Data.OleDb
Imports System.Configuration
Imports System.IO
Imports System.Xml

''' <summary>
''' Windows Forms screen that copies the e-mail rows of SETUPTBL into another program's appSettings;
''' Button1 starts the whole sequence.
''' </summary>
Public Class frmMakeConfig

    Dim settings As New Dictionary(Of String, String)

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        LoadEmailSettingsFromDB()
    End Sub

    Private Sub LoadEmailSettingsFromDB()
        Try
            Using conn As OleDbConnection = GetConnection()
                conn.Open()

                Dim query As String = "SELECT TXTSTR, TXTSTR2 FROM SETUPTBL WHERE GroupName = 'EMAIL'"

                Using cmd As New OleDbCommand(query, conn)
                    Using reader As OleDbDataReader = cmd.ExecuteReader()
                        Dim settings As New Dictionary(Of String, String)

                        While reader.Read()
                            ' Keys are trimmed, lower-cased and stripped of spaces, so a TXTSTR of
                            ' " SMTP Port " becomes "smtpport" and matches below.
                            Dim key As String = reader("TXTSTR").ToString().Trim().ToLower().Replace(" ", "")
                            Dim value As String = reader("TXTSTR2").ToString().Trim()
                            ' Rows whose key matches no case are ignored; if two rows normalise to
                            ' the same key, the later row read overwrites the earlier value.
                            Select Case key
                                Case "smtpserver"
                                    settings("SmtpServer") = value
                                Case "smtpport"
                                    settings("SmtpPort") = value
                                Case "smtpuser"
                                    settings("SmtpUser") = value
                                Case "smtppassword"
                                    settings("SmtpPassword") = value
                                Case "fromemail"
                                    settings("FromEmail") = value
                                Case "toemail"
                                    settings("ToEmail") = value
                            End Select
                        End While

                        ' Count counts only recognised keys, so rows that exist but match nothing
                        ' still lead to the message below.
                        If settings.Count > 0 Then
                            If Not settings.ContainsKey("ToEmail") Then
                                ' When FromEmail is also missing, this lookup throws
                                ' KeyNotFoundException, which the outer Catch reports, and no file
                                ' is written.
                                settings("ToEmail") = settings("FromEmail")
                            End If
                            UpdateConfigFile(settings)
                        Else
                            MsgBox("No email settings found in SETUPTBL")
                        End If
                    End Using
                End Using
            End Using

        Catch ex As Exception
            MsgBox("Error loading email settings from DB: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the whole appSettings section of the target file with exactly the entries passed
    ''' in.
    ''' </summary>
    Private Sub UpdateConfigFile(ByVal settings As Dictionary(Of String, String))
        Try
            Dim configPath As String = "C:\WSUTPM\WSUTPM\WSUTPM.exe.config"
            MsgBox("Updating config at: " & configPath)

            Dim xmlDoc As New XmlDocument()
            If File.Exists(configPath) Then
                xmlDoc.Load(configPath)
                MsgBox("Loaded existing config")
            Else
                ' For a missing file, starts from a minimal configuration document with an empty
                ' appSettings element, created on disk by the Save call.
                xmlDoc.LoadXml("<?xml version=""1.0"" encoding=""utf-8"" ?><configuration><appSettings></appSettings></configuration>")
                MsgBox("Created new config")
            End If

            Dim appSettings As XmlNode = xmlDoc.SelectSingleNode("/configuration/appSettings")
            ' An existing file may lack the section, so it is added under the root element.
            If appSettings Is Nothing Then
                appSettings = xmlDoc.CreateElement("appSettings")
                xmlDoc.DocumentElement.AppendChild(appSettings)
            End If

            ' RemoveAll drops every existing child and attribute of appSettings, so keys not in
            ' settings are lost from the file.
            appSettings.RemoveAll()

            For Each kvp In settings
                Dim newSetting As XmlNode = xmlDoc.CreateElement("add")
                ' Append returns the attribute it added, so its Value can be set in the same
                ' statement.
                newSetting.Attributes.Append(xmlDoc.CreateAttribute("key")).Value = kvp.Key
                newSetting.Attributes.Append(xmlDoc.CreateAttribute("value")).Value = kvp.Value
                appSettings.AppendChild(newSetting)

                MsgBox("Set " & kvp.Key & " to " & If(kvp.Key = "SmtpPassword", "********", kvp.Value))
            Next

            xmlDoc.Save(configPath)
            MsgBox("Config saved")

            ' RefreshSection clears the cached appSettings of this process's own configuration so
            ' it is re-read from disk on the next access.
            ConfigurationManager.RefreshSection("appSettings")

        Catch ex As Exception
            MsgBox("Error updating config file: " & ex.Message)
        End Try
    End Sub

End Class
