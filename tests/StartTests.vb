''' <summary>
''' Checks start-up through Main and the form title that the table's first two letters choose.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainOpensTheFirstRow()
        Dim tep As String = TaoTep("insert into hdb20 (dv,d1,d2) values ('001',1.5,2),('002',3,null);")
        Dim thay As String = ""
        Dim dong As EventHandler =
            Sub()
                Dim f As nhap = CType(Application.OpenForms(0), nhap)
                thay = f.Text & "|" & f.Label1.Text & "|" & f.Label10.Text & "|" & f.dv.Text
                For i As Integer = 1 To 10
                    thay &= "|" & Hop(f, i).Text
                Next
                f.ExitNow.PerformClick()
            End Sub
        ' Main blocks in Application.Run, so the check runs once the loop goes idle, and ExitNow
        ' ends the loop.
        AddHandler Application.Idle, dong
        Module1.Main({tep, "hdb20", "10"})
        RemoveHandler Application.Idle, dong
        ' Boxes 3 to 10 are empty because the rows set only d1 and d2.
        Assert.Equal("Thống kê cấp huyện|D1|D10|001|1.5|2||||||||", thay)
    End Sub

    <Theory>
    <InlineData("tdb20", "Thống kê cấp tỉnh")>
    <InlineData("hab20", "Thống kê cấp tỉnh + huyện")>
    <InlineData("khac", "nhap")>
    Public Sub TitleFollowsTablePrefix(ByVal bang As String, ByVal tieude As String)
        ' khac, copied from hdb20, gives the form a table whose prefix matches no title.
        Dim f As nhap = MoForm(bang, 1, "create table khac as select * from hdb20;")
        Assert.Equal(tieude, f.Text)
        f.Close()
    End Sub
End Class
