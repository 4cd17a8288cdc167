''' <summary>
''' Text box that takes over certain keys before normal handling. Enter or Tab removes every single
''' quote from the text, writes the result back and raises UsrEntry with it. Escape raises UsrEscape
''' and F1 raises UsrPressF1. These keys are consumed by returning True, so Tab never moves focus,
''' and all other keys go to the base handler.
''' </summary>
Public Class MyNewTextBox
    Inherits TextBox


    Public Event UsrEntry(ByVal Ctrl As Object, ByVal er As String)
    Public Event UsrEscape(ByVal Ctrl As Object)
    Public Event UsrPressF1(ByVal Ctrl As Object)

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If keyData = Keys.Enter Or keyData = Keys.Tab Then
            Dim BSQuote As String
            'Remove single quote (')
            BSQuote = Replace(Me.Text, "'", "")
            Me.Text = BSQuote
            RaiseEvent UsrEntry(Me, BSQuote)

            Return True
        End If

        If keyData = Keys.Escape Then
            RaiseEvent UsrEscape(Me)
            Return True
        End If
        If keyData = Keys.F1 Then
            RaiseEvent UsrPressF1(Me)
            Return True
        End If

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class
