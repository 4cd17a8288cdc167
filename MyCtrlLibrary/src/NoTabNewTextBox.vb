''' <summary>
''' Text box that handles Enter and Tab the same way, removing single quotes, writing the text back
''' and raising UsrEntry. When Tag is "N", non-numeric text first shows a message box, but UsrEntry
''' is still raised. Escape raises UsrEscape, and there is no F1 event. Handled keys return True, so
''' Tab never moves focus.
''' </summary>
Public Class NoTabNewTextBox
    Inherits TextBox


    Public Event UsrEntry(ByVal Ctrl As Object, ByVal er As String)
    Public Event UsrEscape(ByVal Ctrl As Object)

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If keyData = Keys.Enter Or keyData = Keys.Tab Then
            Dim BSQuote As String
            'Remove single quote (')
            BSQuote = Replace(Me.Text, "'", "")
            Me.Text = BSQuote
            If Me.Tag = "N" Then
                If Not IsNumeric(Me.Text) Then
                    MsgBox("Must be numeric.")
                End If
            End If
            RaiseEvent UsrEntry(Me, BSQuote)
            Return True
        End If

        If keyData = Keys.Escape Then
            RaiseEvent UsrEscape(Me)
            Return True
        End If

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class
