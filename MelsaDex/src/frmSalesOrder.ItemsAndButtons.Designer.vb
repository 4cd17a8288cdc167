Partial Class frmSalesOrder
    Inherits System.Windows.Forms.Form

    Friend WithEvents DgItems As MyGridLibrary.MyGridEdit
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btnSaveAsCM As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btnSaveSo As System.Windows.Forms.Button
    Friend WithEvents btnBillOut As System.Windows.Forms.Button
    Friend WithEvents btnSaveEST As System.Windows.Forms.Button
    Friend WithEvents CtrlPanel As System.Windows.Forms.TabControl
    Friend WithEvents btnEmail As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnDeleteSO As System.Windows.Forms.Button
    Friend WithEvents txtFreight As System.Windows.Forms.TextBox
    Friend WithEvents lblRightCorner As System.Windows.Forms.Label
    Friend WithEvents txtLabor As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnDeposit As System.Windows.Forms.Button
    Friend WithEvents ItemBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SOGRIDINSTRUCTIONS As System.Windows.Forms.Label
    Friend WithEvents ReferenceBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents CustomerBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents SelOpnWoBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents CtrlPanelBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents btnExit1 As System.Windows.Forms.Button
    Friend WithEvents txtBillNo As System.Windows.Forms.TextBox
    Friend WithEvents ButExit2 As System.Windows.Forms.Button
    Friend WithEvents btnDiscount As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtCompositePM As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnExit2 As System.Windows.Forms.Button
    Friend WithEvents PartNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QUAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UNITMEAS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents COST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents extPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAX As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colorcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Public Event UserEscape As frmSalesOrder.UserEscapeEventHandler
End Class
