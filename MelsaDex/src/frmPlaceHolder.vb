''' <summary>
''' Joins the designer half; declaring Public here makes the whole form Public, and no event
''' handlers exist.
''' </summary>
Public Class frmPlaceHolder

End Class
