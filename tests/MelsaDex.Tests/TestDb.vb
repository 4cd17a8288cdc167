<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test a fresh run folder holding C:/MelsaDexDB/NewMelsaDexDB.accdb built from the
''' schema that ships with the program, makes it the working directory (where the program's
''' Windows paths resolve) and runs the program's own start-up steps, ReadSetUp and DBSetUp.
''' </summary>
Public Module TestDb
    Public Function NewRunFolder() As String
        ' Screens that the test before left open would go on with their timers in this one.
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
        ' The program builds US dates and amounts with CStr and Format, as under the start command's LANG.
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("en-US")
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.DefaultThreadCurrentCulture
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "melsadex-test-" & Guid.NewGuid().ToString("N"))
        For Each d In {"C:/MelsaDexDB", "C:/MyPdfFiles", "C:/UTPM", "C:/WSUTPM/WSUTPM"}
            IO.Directory.CreateDirectory(IO.Path.Combine(dir, d))
        Next
        Dim script As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NewMelsaDexDB.sql")).Replace("TB26", "TB" & Now.ToString("yy"))
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(dir, "C:/MelsaDexDB/NewMelsaDexDB.accdb") & ";Journal Mode=WAL")
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = script
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Environment.CurrentDirectory = dir
        MelsaDex.GlobVariables.ReadSetUp()
        MelsaDex.Module1.DBSetUp()
        Return dir
    End Function

    ''' <summary>Runs a statement with "?" values on the test database through the program's own connection.</summary>
    Public Sub Exec(sql As String, ParamArray values() As Object)
        Using cn = MelsaDex.Module1.GetConnection()
            cn.Open()
            Using cmd = MelsaDex.Module1.GetCommand(sql, cn)
                For Each v In values
                    cmd.Parameters.AddWithValue("?", v)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Reads rows back, with "?" values, through the program's own connection.</summary>
    Public Function Rows(sql As String, ParamArray values() As Object) As DataRowCollection
        Dim dt As New DataTable
        Using cn = MelsaDex.Module1.GetConnection()
            Dim da = MelsaDex.Module1.GetDataAdapter(sql, cn)
            For Each v In values
                da.SelectCommand.Parameters.AddWithValue("?", v)
            Next
            da.Fill(dt)
        End Using
        Return dt.Rows
    End Function
End Module
