Partial Public Class CheckRpt
    Inherits Telerik.Reporting.Report

    Dim sq As String

    ''' <summary>
    ''' Builds the header text boxes that every setter below writes into, so properties can be set
    ''' only after construction.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Telerik Reporting Designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Each write-only setter replaces a designer placeholder; a field never set prints its
    ''' placeholder, e.g. the zip box shows the literal text "txtVendZip".
    ''' </summary>
    Public WriteOnly Property CheckAmount() As String
        Set(ByVal value As String)
            Me.txtAmount.Value = value
        End Set
    End Property

    Public WriteOnly Property AmountString() As String
        Set(ByVal value As String)
            Me.txtAmountString.Value = value
        End Set
    End Property
    ''' <summary>
    ''' Fills both the pay-to line beside the amount and the name line of the mailing address, so
    ''' the two names always match.
    ''' </summary>
    Public WriteOnly Property EntityName() As String
        Set(ByVal value As String)
            Me.TxtVendNameTwo.Value = value
            Me.txtVendName.Value = value
        End Set
    End Property

    Public WriteOnly Property VendAddress() As String
        Set(ByVal value As String)
            Me.txtVendAddress.Value = value
        End Set
    End Property
    ''' <summary>
    ''' City, state and zip share one row, starting 0.9, 2.7 and 3.2 inches from the left.
    ''' </summary>
    Public WriteOnly Property VendCity() As String
        Set(ByVal value As String)
            Me.txtVendCity.Value = value
        End Set
    End Property
    Public WriteOnly Property VendState() As String
        Set(ByVal value As String)
            Me.txtVendState.Value = value
        End Set
    End Property
    Public WriteOnly Property VendZip() As String
        Set(ByVal value As String)
            Me.txtVendZip.Value = value
        End Set
    End Property
    Public WriteOnly Property CheckDate() As String
        Set(ByVal value As String)
            Me.txtCheckDate.Value = value
        End Set
    End Property

End Class
