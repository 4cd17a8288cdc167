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
End Class
