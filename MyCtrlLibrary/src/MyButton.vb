''' <summary>
''' Button subclass that adds nothing to the standard Windows Forms button.
''' </summary>
Public Class MyButton
    Inherits Button

End Class
