''' <summary>
''' Tests the list panel of nhap: each test opens the form on three rows of hdb20, shows the grid
''' through Bshowdata, then filters, edits or deletes there. Luoi reads the grid and Bang the data
''' file, so each change is checked on both sides.
''' </summary>
Public Class ListTests
    Const Ba As String = "insert into hdb20 (dv,d1,d2) values ('001',1.5,2),('002',3,null),('101',5,6);"

    ''' <summary>The rows that the grid lists, as "dv:d1".</summary>
    Function Luoi(ByVal f As nhap) As String
        Dim thay As String = ""
        For Each r As DataGridViewRow In f.dluoi.Rows
            ' The empty new-row line of the grid is skipped, and each listed row ends in a space.
            If Not r.IsNewRow Then thay &= r.Cells("dv").Value.ToString & ":" & r.Cells("d1").Value.ToString & " "
        Next
        Return thay
    End Function

    <Fact>
    Public Sub HienDanhSachListsTheTable()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        f.Bshowdata.PerformClick()
        Application.DoEvents()
        Assert.True(f.thung.Visible)
        ' The columns follow the select built in nhap_Load, dv, d1..dN, id, here with N = 2.
        Assert.Equal("dv d1 d2 id", String.Join(" ", f.dluoi.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name)))
        Assert.Equal("001:1.5 002:3 101:5 ", Luoi(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub LocKeepsTheUnitCodesThatBeginWithTheFilter()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        f.Bshowdata.PerformClick()
        f.ldv.Text = "0"
        f.Bloc.PerformClick()
        ' The filter becomes dv like '0*', keeping 001 and 002; "9" matches nothing, and an empty
        ' box lifts the filter.
        Assert.Equal("001:1.5 002:3 ", Luoi(f))
        f.ldv.Text = "9"
        f.Bloc.PerformClick()
        Assert.Equal("", Luoi(f))
        f.ldv.Text = ""
        f.Bloc.PerformClick()
        Assert.Equal("001:1.5 002:3 101:5 ", Luoi(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub GhiLaiSavesACellStillInEdit()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        f.Bshowdata.PerformClick()
        f.dluoi.CurrentCell = f.dluoi.Rows(1).Cells("d2")
        f.dluoi.BeginEdit(True)
        f.dluoi.EditingControl.Text = "8"
        f.Bghilai.PerformClick()
        ' Bghilai ends the open cell edit first, so the "8" typed into row 002 reaches the file.
        Assert.Equal("001:1.5:2.0 002:3.0:8.0 101:5.0:6.0", Bang())
        Assert.Equal("001:1.5 002:3 101:5 ", Luoi(f))
        ' An id that another row holds is refused, and the data file still takes what comes next.
        f.dluoi.Rows(1).Cells("id").Value = 1
        Assert.ThrowsAny(Of Exception)(Sub() f.Bghilai.PerformClick())
        f.dluoi.CurrentCell = f.dluoi.Rows(0).Cells("dv")
        ' XoaDong reloads the table, which also drops the refused id change, so row 002 keeps its
        ' saved values.
        f.Bxoadong.PerformClick()
        Assert.Equal("002:3.0:8.0 101:5.0:6.0", Bang())
        f.Close()
    End Sub

    <Fact>
    Public Sub XoaDeletesTheSelectedRow()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        f.Bshowdata.PerformClick()
        f.dluoi.CurrentCell = f.dluoi.Rows(1).Cells("dv")
        f.Bxoadong.PerformClick()
        Assert.Equal("001:1.5 101:5 ", Luoi(f))
        Assert.Equal("001:1.5:2.0 101:5.0:6.0", Bang())
        f.Close()
    End Sub

    <Fact>
    Public Sub QuayLaiShowsTheTableAsTheListLeftIt()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        f.Last.PerformClick()
        f.Bshowdata.PerformClick()
        f.dluoi.CurrentCell = f.dluoi.Rows(2).Cells("dv")
        f.Bxoadong.PerformClick()
        ' Deleting 101 leaves two rows, so bthungt pulls CurrentRow back from 2 to 1 and the
        ' record shows 002.
        f.bthungt.PerformClick()
        Assert.False(f.thung.Visible)
        Assert.Equal("002|3", f.dv.Text & "|" & Hop(f, 1).Text)
        f.Bxoa.PerformClick()
        f.Bshowdata.PerformClick()
        Assert.Equal("001:1.5 ", Luoi(f))
        f.Close()
    End Sub
End Class
