Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Telerik.Reporting.Processing

Public Class Invoice

    ''' <summary>
    ''' Raised only after a matching sales record was found and the line items were bound as the
    ''' DataSource, so a subscriber can display or print the report as soon as it arrives.
    ''' </summary>
    Public Event RptRdy(ByVal Rpt As Telerik.Reporting.Report)
    Dim reportprocessor As New Telerik.Reporting.Processing.ReportProcessor
    Dim printersettings As New Printing.PrinterSettings
    Dim CONN As OleDbConnection
    Dim CMD As New OleDb.OleDbCommand
    ''' <summary>
    ''' Shared by every query in MakeInvoice: the "salesjour", "custmast" and "so_items" tables all
    ''' live here and are filled in that order.
    ''' </summary>
    Dim DS As New DataSet
    Dim SQ As String
    WithEvents DA As New OleDbDataAdapter
    Dim CustNum As String
    Dim Transnum As String
    Dim data As DataTable

    ''' <summary>
    ''' Only stores the transaction number and connection. Nothing is queried until MakeInvoice is
    ''' called, and MakeInvoice expects the connection to be closed or closable between steps.
    ''' </summary>
    Public Sub New(ByVal trans As String, ByVal dbConn As IDbConnection)
        MyBase.New()

        'This call is required by the telerik Report designer.
        InitializeComponent()

        Transnum = trans
        CONN = New OleDbConnection(dbConn.ConnectionString)

    End Sub


    ''' <summary>
    ''' Loads the sales header, customer, company settings and line items, in that order, opening
    ''' and closing the shared connection around each query. It fills the designer text boxes
    ''' directly rather than through bindings.
    ''' </summary>
    Sub MakeInvoice()
        If CONN Is Nothing Then
            Throw New Exception("Connection not initialized")
        End If
        If CMD Is Nothing Then
            CMD = New OleDbCommand
        End If

        If DA Is Nothing Then
            DA = New OleDbDataAdapter
        End If

        If DS Is Nothing Then
            DS = New DataSet
        End If

        '***********		SALES JOUR			*****************

        CMD.Connection = CONN
        ' OleDb binds parameters by position, not by name. Each query therefore clears the
        ' collection and adds exactly one value.
        SQ = "SELECT * FROM salesjour WHERE transnum = @Transnum"
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@Transnum", Transnum)
        CMD.CommandText = SQ
        DA.SelectCommand = CMD
        ' Only the first query checks the state. Every later Open assumes the previous step has
        ' already closed the connection.
        If CONN.State = ConnectionState.Closed Then
            CONN.Open()
        End If
        ' DS.Clear empties the rows of every table in the set. Calling MakeInvoice again therefore
        ' does not append to earlier results.
        DS.Clear()
        DA.Fill(DS, "salesjour")
        CONN.Close()

        ' When the journal has no row, the open-orders query fills the same "salesjour" table. The
        ' code below reads one table whichever source matched.
        If DS.Tables("salesjour").Rows.Count = 0 Then
            SQ = "SELECT * FROM salesord WHERE transnum = @Transnum"
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@Transnum", Transnum)
            CMD.CommandText = SQ
            DA.SelectCommand = CMD
            CONN.Open()
            DA.Fill(DS, "salesjour")
            CONN.Close()
        End If

        If DS.Tables("salesjour").Rows.Count > 0 Then
            'GET INFO FOR HEADER SECTION AN BILLTO BLOCK
            CustNum = DS.Tables("salesjour").Rows(0).Item("custnum")
            txtTransType.Value = DS.Tables("salesjour").Rows(0).Item("transtype")

            SQ = "SELECT * FROM custmast WHERE custnum = @CustNum"
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@CustNum", CustNum)
            CMD.CommandText = SQ
            DA.SelectCommand = CMD
            CONN.Open()
            DA.Fill(DS, "custmast")
            CONN.Close()

            With DS.Tables("custmast").Rows(0)
                CustNum = .Item("custnum")
                txtCustNum.Value = CustNum

                ' Null columns are skipped, so those boxes keep the placeholder text set in the
                ' designer, for example "txtBillName".
                If Not IsDBNull(.Item("billname")) Then
                    txtBillName.Value = .Item("billname")
                End If
                If Not IsDBNull(.Item("billaddress")) Then
                    txtBillAddress.Value = .Item("billaddress")
                End If
                If Not IsDBNull(.Item("billcity")) Then
                    txtBillCity.Value = .Item("billcity")
                End If
                If Not IsDBNull(.Item("billstate")) Then
                    txtBillState.Value = .Item("billstate")
                End If
                If Not IsDBNull(.Item("billzip")) Then
                    txtBillZip.Value = .Item("billzip")
                End If

                If Not IsDBNull(.Item("shipname")) Then
                    txtShipName.Value = .Item("shipname")
                End If
                If Not IsDBNull(.Item("shipaddress")) Then
                    txtShipAddress.Value = .Item("shipaddress")
                End If
                If Not IsDBNull(.Item("shipcity")) Then
                    txtShipCity.Value = .Item("shipcity")
                End If
                If Not IsDBNull(.Item("shipstate")) Then
                    txtShipState.Value = .Item("shipstate")
                End If
                If Not IsDBNull(.Item("shipzip")) Then
                    txtShipZip.Value = .Item("shipzip")
                End If

                If Not IsDBNull(.Item("paymentterms")) AndAlso .Item("paymentterms") = "COD" Then
                    Dim CreditBal As Decimal = 0
                    If .Item("arbal") < 0 Then
                        CreditBal = .Item("arbal")
                    End If
                End If

            End With


            'GET MID SECTION INFO
            With DS.Tables("salesjour").Rows(0)
                txtTransnum.Value = .Item("transnum")
                If Not IsDBNull(.Item("po")) Then
                    txtPoNo.Value = .Item("po")

                End If


                ' Each amount is formatted to a currency string here, and null amounts leave the
                ' box's placeholder.
                If Not IsDBNull(.Item("parts")) Then
                    txtParts.Value = Format(.Item("parts"), "currency")
                End If
                If Not IsDBNull(.Item("labor")) Then
                    txtLabor.Value = Format(.Item("labor"), "currency")
                End If
                If Not IsDBNull(.Item("salestax")) Then
                    txtSalesTax.Value = Format(.Item("salestax"), "currency")
                End If
                If Not IsDBNull(.Item("totalinv")) Then
                    txtTotal.Value = Format(.Item("totalinv"), "currency")
                End If

                If Not IsDBNull(.Item("deposit")) Then
                    TxtDeposit.Value = Format(.Item("deposit"), "currency")
                End If
                If Not IsDBNull(.Item("freight")) Then
                    txtFreight.Value = Format(.Item("freight"), "currency")
                End If
                ' Zero or null blanks both the label and the amount. Any other value, for example
                ' 15, shows "Discount" beside the formatted 15.
                If IsDBNull(.Item("discount")) OrElse .Item("discount") = 0 Then
                    txtDiscountWord.Value = ""
                    txtDiscount.Value = ""
                Else
                    txtDiscountWord.Value = "Discount"
                    txtDiscount.Value = Format(.Item("discount"), "currency")
                End If

                ' Straight sum of the two columns, a null one counted as 0, for example totalinv
                ' 100 and Deposit -25 give 75.
                txtBalDue.Value = Format(If(IsDBNull(.Item("totalinv")), 0, .Item("totalinv")) + If(IsDBNull(.Item("Deposit")), 0, .Item("Deposit")), "currency")

            End With

            'GET COMPANY INFO
            SQ = "SELECT * FROM SETUPTBL WHERE GROUPNAME = 'COMPANY INFO'"
            CMD.CommandText = SQ
            DA.SelectCommand = CMD
            CONN.Open()
            ' SETUPTBL holds one key per row in txtstr with its value in txtstr2. Unrecognised
            ' keys are ignored, and absent keys leave the designer text.
            Using RdCoInf As OleDbDataReader = CMD.ExecuteReader
                While RdCoInf.Read
                    Select Case RdCoInf!txtstr
                        Case "CO_NAME"
                            txtCompanyName.Value = RdCoInf!txtstr2
                        Case "CO_ADDRESS"
                            txtCompanyAddress.Value = RdCoInf!txtstr2
                        Case "CO_CITY"
                            txtCompanyCity.Value = RdCoInf!txtstr2
                        Case "CO_STATE"
                            txtCompanyState.Value = RdCoInf!txtstr2
                        Case "CO_ZIP"
                            txtCompanyZip.Value = RdCoInf!txtstr2
                        Case "CO_PHONE"
                            txtCompanyPhone.Value = RdCoInf!txtstr2
                        Case "CO_EMAIL"
                            txtCompanyEmail.Value = RdCoInf!txtstr2
                    End Select
                End While
            End Using
            CONN.Close()

            'HERE WE GET THE DETAIL SECTION
            SQ = "SELECT * FROM so_items WHERE transnum = @Transnum"
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@Transnum", Transnum)
            CMD.CommandText = SQ
            DA.SelectCommand = CMD
            CONN.Open()
            DA.Fill(DS, "so_items")
            CONN.Close()

            ' The detail section's expressions (=partno, =partname, =quan, =fields.unitmeas,
            ' =Price, =extPrice) resolve against the columns of this table, one printed line per
            ' row.
            DataSource = DS.Tables("so_items")
            txtTheDate.Value = FormatDateTime(Now, DateFormat.ShortDate)
            RaiseEvent RptRdy(Me)
        Else
            ' On this path no event is raised, so a caller waiting on RptRdy receives nothing.
            MsgBox("No invoice data found for Transnum: " & Transnum)
        End If
    End Sub

End Class
