Public Class ComboBoxItem
    ''' <summary>
    ''' Holds no state, and the empty constructor does nothing.
    ''' </summary>
    Public Sub New()

    End Sub

End Class
