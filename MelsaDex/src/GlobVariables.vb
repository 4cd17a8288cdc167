Imports System.Data.OleDb

Module GlobVariables

    '-------------   Read Only variables  ------------------

    Public CurrentTriBal As String
    Public AllowUserInRateFld As Boolean = False
    Public ConsumerLabor As Decimal
    Public FleetLabor As Decimal
    Public CoName As String
    Public CoAddress As String
    Public CoCity As String
    Public CoState As String
    Public CoZip As String
    Public CoPhone As String
    Public CoFax As String
    Public CoEmail As String
    Public SecFrmBounds As Rectangle
    Public ShowInstructionLabels As Boolean = True



    Private SQ As String
    Private CMD As New OleDbCommand
    Private WithEvents DA As OleDbDataAdapter = New OleDbDataAdapter
    Private DS As DataSet = New DataSet
    Public TaskNum As Integer




    ''' <summary>
    ''' Fills the shared settings with fixed values. CurrentTriBal becomes "TB" plus the last two
    ''' digits of the current year, because Mid takes two characters from position 3 of the
    ''' four-digit year.
    ''' </summary>
    Public Sub ReadSetUp()

        CurrentTriBal = "TB" & Mid(DatePart("YYYY", Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), 3, 2) ' Current Trial Balance

        ' Hourly labour rates. The consumer rate is 110 and the fleet rate is 95.
        ConsumerLabor = 110
        FleetLabor = 95
        CoName = "Example Motor Shop"
        CoAddress = "100 Main St."
        CoCity = "Anytown"
        CoState = "CA"
        ' The number is converted to the string "90000".
        CoZip = 90000
        CoPhone = "555-010-0100"
        CoFax = "555-010-0101"
        CoEmail = "counter@shop.example"


    End Sub

End Module
