''' <summary>
''' The remittance stub that CheckRpt prints twice per check (SubReport1 and SubReport2). The
''' caller gives it the report parameters VendName, Amount, TransDate and CheckNum, in that order,
''' and a DataSource with one row per voucher line: RefNum, Transdate, ActVal, Discount, NetPmt and
''' PayJor. The footer totals NetPmt.
''' </summary>
Partial Public Class CheckStub
    Inherits Telerik.Reporting.Report

    Public Sub New()
        MyBase.New()

        'This call is required by the Telerik Reporting Designer.
        InitializeComponent()

    End Sub

End Class
