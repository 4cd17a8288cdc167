''' <summary>
''' The window frmSalesOrder keeps its RV4 field for.
''' </summary>
Public Class Form4
    Inherits System.Windows.Forms.Form
End Class
