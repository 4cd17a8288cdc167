''' <summary>
''' Row-header picks through MyGridLibrary's grids, reached the way a user's click reaches them
''' under Mono (the grid's OnMouseClick at a point on the row header).
''' </summary>
Public Class GridTests

    <Fact>
    Public Sub RowHeaderClickTogglesPayCode()
        NewRunFolder()
        Using cn = MelsaDex.Module1.GetConnection()
            cn.Open()
            Using cmd = MelsaDex.Module1.GetCommand("insert into purchasejour (jornum,vendnum,vendname,transdate,transnum,actval,vendterms,duedate,discount,paycode) values ('J1','ACM001','Acme Parts',?,'INV1',100,'NET30',?,0,'N')", cn)
                cmd.Parameters.AddWithValue("?", #3/1/2026#)
                cmd.Parameters.AddWithValue("?", #3/31/2026#)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Dim f As New MelsaDex.frmSchedulePbls
        f.Show() : Pump()
        Dim r As Rectangle = f.dg1.GetRowDisplayRectangle(0, False)
        CallPrivate(f.dg1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, f.dg1.RowHeadersWidth \ 2, r.Y + r.Height \ 2, 0))
        Assert.Equal("P", TestDb.Rows("select paycode from purchasejour where transnum = 'INV1'")(0)(0))
        f.Close()
    End Sub

    ''' <summary>
    ''' The part finder's list sorted (as .NET's header click sorts its view; Mono's click does not find
    ''' the lower-case column name) picks with Enter the part shown on the current row.
    ''' </summary>
    <Fact>
    Public Sub SortedPartFinderPicksThePartShown()
        NewRunFolder()
        Exec("insert into itemlist (partno, partname, vendnum) values ('CD-100', 'Hinge', 'ACM001'), ('CD-200', 'Hasp', 'ACM001')")
        Dim d As New MelsaDex.dlgFindPart2("ACM001", "Acme", "CD")
        Dim picked As String = Nothing
        AddHandler d.usrSelectedPart, Sub(er) picked = er
        d.Show() : Pump()
        CType(d.MyFindPartsGrid1.DataSource, DataTable).DefaultView.Sort = "partno desc"
        CallPrivate(d.MyFindPartsGrid1, "ProcessCmdKey", New Message(), Keys.Enter)
        Assert.Equal("CD-200", picked)
        d.Close()
    End Sub
End Class
