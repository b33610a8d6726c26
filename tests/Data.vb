<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Makes data files from src/b20.sql and opens nhap on them as Sub Main does.</summary>
Friend Module Data
    Friend Tep As String

    ''' <summary>Makes a new data file from b20.sql, runs sql on it, and gives its path.</summary>
    Function TaoTep(ByVal sql As String) As String
        Tep = IO.Path.GetTempFileName()
        Doc(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "b20.sql")) & sql)
        Return Tep
    End Function

    ''' <summary>Sets the globals as Sub Main sets them and shows nhap on table bang.</summary>
    Function MoForm(ByVal bang As String, ByVal sltruong As Integer, ByVal sql As String) As nhap
        _fdata = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & TaoTep(sql)
        _bang = bang
        _sltruong = sltruong
        Dim f As New nhap
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs sql on the data file and gives the first value it reads, as text.</summary>
    Function Doc(ByVal sql As String) As String
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Tep)
            con.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, con)
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>The rows of hdb20 in the data file as "dv:d1:d2", in id order.</summary>
    Function Bang() As String
        Return Doc("select group_concat(r, ' ') from (select dv||':'||ifnull(d1,'')||':'||ifnull(d2,'') r from hdb20 order by id)")
    End Function

    ''' <summary>Number box TextBox i of the form.</summary>
    Function Hop(ByVal f As nhap, ByVal i As Integer) As TextBox
        Return CType(f.Controls("TextBox" & i), TextBox)
    End Function
End Module
