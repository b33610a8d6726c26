''' <summary>
''' Tests the record view of nhap: each test opens the form on rows of hdb20, presses its buttons,
''' and checks the boxes against the data file read through Bang or Doc. Go types as the keyboard
''' does, so the KeyPress filter of the number boxes applies.
''' </summary>
Public Class RecordTests
    Const Ba As String = "insert into hdb20 (dv,d1,d2) values ('001',1.5,2),('002',3,null),('003',5,6);"

    ''' <summary>Types s into box t key by key, as the keyboard does.</summary>
    Sub Go(ByVal t As TextBox, ByVal s As String)
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        t.Text = ""
        For Each c As Char In s
            ' Each character goes to the box's WndProc as a WM_CHAR message, which raises
            ' KeyPress; setting Text would skip the filter.
            wndProc.Invoke(t, New Object() {Message.Create(t.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub ButtonsWalkTheRowsAndStopAtTheEnds()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        Dim thay As String = ""
        For Each b As Button In {f.Previous, f.Forward, f.Last, f.Forward, f.Previous, f.First}
            b.PerformClick()
            thay &= f.dv.Text & ":" & Hop(f, 1).Text & " "
        Next
        ' Previous on the first row stays on 001, and Forward on the last stays on 003.
        Assert.Equal("001:1.5 002:3 003:5 003:5 002:3 001:1.5 ", thay)
        f.Close()
    End Sub

    <Fact>
    Public Sub ThemThenGhiInsertsARowWithNullForAnEmptyBox()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        f.Bthem.PerformClick()
        Assert.Equal("|||", f.dv.Text & "|" & f.tid.Text & "|" & Hop(f, 1).Text & "|" & Hop(f, 2).Text)
        Go(f.dv, "004")
        Go(Hop(f, 1), "7.25")
        f.Bghi.PerformClick()
        ' The empty second box is stored as NULL, which Bang shows as nothing after the second
        ' colon.
        Assert.Equal("001:1.5:2.0 002:3.0: 003:5.0:6.0 004:7.25:", Bang())
        ' After an insert Bghi moves to the last row, the new record, so its id shows.
        Assert.Equal("004|4", f.dv.Text & "|" & f.tid.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub GhiUpdatesTheShownRow()
        ' Under vi-VN the decimal mark is a comma; the record shows and saves 1.5 all the same.
        Dim vanhoa As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("vi-VN")
        Try
            Dim f As nhap = MoForm("hdb20", 2, Ba)
            f.Forward.PerformClick()
            Go(Hop(f, 1), "9")
            Go(Hop(f, 2), "8.5")
            f.Bghi.PerformClick()
            Go(Hop(f, 2), "")
            f.Bghi.PerformClick()
            Assert.Equal("001:1.5:2.0 002:9.0: 003:5.0:6.0", Bang())
            Assert.Equal("002|9", f.dv.Text & "|" & Hop(f, 1).Text)
            f.First.PerformClick()
            ' Saving row 001 unchanged must not alter it: the box shows 1.5 with a point even
            ' under vi-VN, and Val reads that back as 1.5, whereas "1,5" would come back as 1.
            f.Bghi.PerformClick()
            Assert.Equal("001:1.5:2.0 002:9.0: 003:5.0:6.0", Bang())
            f.Close()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = vanhoa
        End Try
    End Sub

    <Fact>
    Public Sub XoaDeletesTheShownRowAndShowsTheNext()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        f.Forward.PerformClick()
        f.Bxoa.PerformClick()
        Assert.Equal("001:1.5:2.0 003:5.0:6.0", Bang())
        ' Deleting row 1 (002) keeps CurrentRow at 1, which now holds 003.
        Assert.Equal("003", f.dv.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub XoaOfTheLastRowsShowsTheRowBeforeThenBlanks()
        Dim f As nhap = MoForm("hdb20", 2, "insert into hdb20 (dv,d1) values ('001',1),('002',2);")
        f.Last.PerformClick()
        f.Bxoa.PerformClick()
        Assert.Equal("001:1.0:", Bang())
        Assert.Equal("001|1", f.dv.Text & "|" & Hop(f, 1).Text)
        f.Bxoa.PerformClick()
        ' With no rows left, CurrentRow becomes -1 and ShowData blanks every field.
        Assert.Equal("0||", Doc("select count(*) from hdb20") & "|" & f.dv.Text & "|" & Hop(f, 1).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub XoaOfANewRecordDeletesNothing()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        f.Bthem.PerformClick()
        ' Bthem left tid empty, so Bxoa returns before any delete.
        f.Bxoa.PerformClick()
        Assert.Equal("3", Doc("select count(*) from hdb20"))
        f.Close()
    End Sub

    <Fact>
    Public Sub NumberBoxesDropOtherKeys()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        Go(Hop(f, 1), "1a2.5-" & ChrW(8) & "x")
        Go(f.dv, "a1")
        ' Kept: 1, 2 and the point; dropped: a, - and x; Backspace erases the 5. dv has no filter.
        Assert.Equal("12.|a1", Hop(f, 1).Text & "|" & f.dv.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ThoatSavesANewRecordBeforeClosing()
        Dim f As nhap = MoForm("hdb20", 2, Ba)
        f.Bthem.PerformClick()
        Go(f.dv, "004")
        Go(Hop(f, 2), "4")
        f.ExitNow.PerformClick()
        Assert.Equal("001:1.5:2.0 002:3.0: 003:5.0:6.0 004::4.0", Bang())
        Assert.True(f.IsDisposed)
    End Sub
End Class
