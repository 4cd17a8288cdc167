''' <summary>
''' The printing and transactions demo window that frmSalesMain's "PRINTING DEMO" button opens.
''' </summary>
Public Class Form3
    Inherits System.Windows.Forms.Form
End Class
