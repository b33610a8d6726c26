Module Module1
    ''' <summary>The table that nhap edits; its first two letters pick the form's title.</summary>
    Public _bang As String
    ''' <summary>How many data fields nhap shows, 1 to 64, as D1..DN.</summary>
    Public _sltruong As Integer
    ''' <summary>The OLE DB connection string of the data file.</summary>
    Public _fdata As String

    ''' <summary>Takes the data file, the table and the number of fields, and opens nhap on them.</summary>
    Sub Main(ByVal args() As String)
        _fdata = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & args(0)
        _bang = args(1)
        _sltruong = CInt(args(2))
        Application.Run(New nhap)
    End Sub
End Module
