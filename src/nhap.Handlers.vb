Imports System.Data.OleDb
Partial Public Class nhap
    Inherits System.Windows.Forms.Form

    Private Sub nhap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DA As OleDbDataAdapter
        ' The first two letters of _bang pick the title. Any other prefix leaves the title
        ' unchanged.
        If Mid(_bang, 1, 2) = "hd" Then Me.Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Me.Text = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "ha" Then Me.Text = "Thống kê cấp tỉnh + huyện"
        dv.Text = ""
        For i As Integer = 1 To _sltruong
            ' The string indexer finds a control by name regardless of case, but only among the
            ' form's direct children. Label1..LabelN and TextBox1..TextBoxN must sit directly on
            ' the form, or this returns Nothing and throws.
            Controls("label" & i.ToString).Text = "D" & i
            Controls("textbox" & i.ToString).Text = ""
        Next
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is TextBox Then
                ' Mid with "=" compares case-sensitively, so only boxes named exactly "TextBox…"
                ' get the key filter. tid, ldv and anything inside the thung panel are skipped.
                If Mid(ctrl.Name, 1, 7) = "TextBox" Then AddHandler ctrl.KeyPress, AddressOf txt_KeyPress
            End If
        Next
        con.ConnectionString = _fdata
        CurrentRow = 0
        con.Open()
        msql = "select dv"
        For i As Integer = 1 To _sltruong
            ' ShowData reads the columns by the names "dv", "d1".."dN" and "id", so this select
            ' must return exactly those names.
            msql = msql & ",d" & i.ToString & " as d" & i.ToString
        Next
        msql = msql & ",id from " & _bang
        DA = New OleDbDataAdapter(msql, con)
        ' Fill appends to ds, so running this query twice would duplicate the rows.
        DA.Fill(ds, _bang)
        DA.Dispose()
        ShowData(CurrentRow)
        con.Close()
    End Sub
    Private Sub ShowData(ByVal vitri As Integer)
        If ds.Tables(_bang).Rows.Count > 0 Then
            ' If vitri is outside the rows or a column is missing, the error is swallowed. The
            ' fields written before the failure keep their new values.
            Try
                dv.Text = ds.Tables(_bang).Rows(vitri).Item("dv").ToString
                tid.Text = ds.Tables(_bang).Rows(vitri).Item("id").ToString
                For i As Integer = 1 To _sltruong
                    ' Numbers are shown with the decimal point that Ghi reads back through Val, whatever
                    ' the culture. A DBNull value becomes "".
                    Controls("textbox" & i.ToString).Text = Convert.ToString(ds.Tables(_bang).Rows(vitri).Item("d" & i.ToString), Globalization.CultureInfo.InvariantCulture)
                Next
            Catch ex As Exception
            End Try
        Else
            ' With no rows, every field is blanked, and the empty tid makes exit save a new
            ' record.
            dv.Text = Nothing
            tid.Text = Nothing
            For i As Integer = 1 To _sltruong
                Controls("textbox" & i.ToString).Text = Nothing
            Next
        End If

    End Sub

    Private Sub ExitNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitNow.Click
        ' Comparing a String to Nothing with = in VB treats Nothing as "", so an empty id box
        ' counts as a record that has no id yet, and it is saved through Bghi_Click before the
        ' form closes.
        If tid.Text = Nothing Then Bghi_Click(sender, e)
        ds.Dispose()
        ds.Clear()
        con.Close()
        Me.Close()

    End Sub

    Private Sub First_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles First.Click
        CurrentRow = 0
        ShowData(CurrentRow)
    End Sub

    Private Sub Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Previous.Click
        If CurrentRow > 0 Then CurrentRow = CurrentRow - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub Forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Forward.Click
        If CurrentRow < ds.Tables(_bang).Rows.Count - 1 Then CurrentRow = CurrentRow + 1
        ShowData(CurrentRow)
    End Sub

    Private Sub Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last.Click
        CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub Bthem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bthem.Click
        ' The empty tid marks a record that has no id yet, so Ghi inserts it.
        dv.Text = ""
        tid.Text = ""
        For i As Integer = 1 To _sltruong
            Controls("textbox" & i.ToString).Text = ""
        Next
        bgmoi = True
    End Sub

    Private Sub Bghi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bghi.Click
        Dim lenh As String
        Dim cmd As OleDbCommand
        If tid.Text = Nothing Then
            lenh = "insert into " & _bang & " (dv"
            For i As Integer = 1 To _sltruong
                lenh = lenh & ",d" & i.ToString
            Next
            lenh = lenh & ") values (?" & Replace(Space(_sltruong), " ", ",?") & ")"
        Else
            lenh = "update " & _bang & " set dv=?"
            For i As Integer = 1 To _sltruong
                lenh = lenh & ",d" & i.ToString & "=?"
            Next
            lenh = lenh & " where id=?"
        End If
        cmd = New OleDbCommand(lenh, con)
        cmd.Parameters.AddWithValue("dv", dv.Text)
        For i As Integer = 1 To _sltruong
            ' An empty box is stored as NULL, which ShowData shows as an empty box again.
            If Controls("textbox" & i.ToString).Text = "" Then
                cmd.Parameters.AddWithValue("d" & i.ToString, DBNull.Value)
            Else
                cmd.Parameters.AddWithValue("d" & i.ToString, Val(Controls("textbox" & i.ToString).Text))
            End If
        Next
        If tid.Text <> Nothing Then cmd.Parameters.AddWithValue("id", tid.Text)
        con.Open()
        ' A command that fails still closes the connection, or every later Open would fail too.
        Try
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            LoadData()
        Finally
            con.Close()
        End Try
        ' A new record is the last row once the table is read again.
        If tid.Text = Nothing Then CurrentRow = ds.Tables(_bang).Rows.Count - 1
        bgmoi = False
        ShowData(CurrentRow)
    End Sub

    Private Sub Bxoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bxoa.Click
        If tid.Text = Nothing Then Exit Sub
        XoaDong(tid.Text)
        If CurrentRow >= ds.Tables(_bang).Rows.Count Then CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub Bshowdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bshowdata.Click
        dluoi.DataSource = ds.Tables(_bang)
        thung.Visible = True
    End Sub

    Private Sub Bloc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bloc.Click
        ' Only the list is filtered; the record view still walks every row of the table. The grid
        ' lets go of the table while the filter changes, as in LoadData.
        dluoi.DataSource = Nothing
        If ldv.Text = "" Then
            ds.Tables(_bang).DefaultView.RowFilter = ""
        Else
            ds.Tables(_bang).DefaultView.RowFilter = "dv like '" & Replace(ldv.Text, "'", "''") & "*'"
        End If
        dluoi.DataSource = ds.Tables(_bang)
    End Sub

    Private Sub Bghilai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bghilai.Click
        Dim DA As New OleDbDataAdapter(msql, con)
        Dim CB As New OleDbCommandBuilder(DA)
        ' An edit still open in a cell is ended first, so that it is saved too.
        dluoi.EndEdit()
        BindingContext(ds.Tables(_bang)).EndCurrentEdit()
        con.Open()
        Try
            DA.Update(ds.Tables(_bang))
            ' Rows added in the grid get their ids from the data file.
            LoadData()
        Finally
            con.Close()
        End Try
        CB.Dispose()
        DA.Dispose()
    End Sub

    Private Sub Bxoadong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bxoadong.Click
        If dluoi.CurrentRow Is Nothing OrElse dluoi.CurrentRow.IsNewRow Then Exit Sub
        XoaDong(dluoi.CurrentRow.Cells("id").Value)
    End Sub

    Private Sub bthungt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bthungt.Click
        thung.Visible = False
        If CurrentRow >= ds.Tables(_bang).Rows.Count Then CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub txt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Number boxes take digits, the decimal point and editing keys such as Backspace.
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or Char.IsControl(e.KeyChar)) Then e.Handled = True
    End Sub

    Private Sub LoadData()
        ' ds lives as long as the form and Fill appends, so the table is cleared before it is read
        ' again with the select that nhap_Load built. The grid lets go of the table meanwhile:
        ' bound through the reload, it keeps showing the emptied list.
        Dim DA As New OleDbDataAdapter(msql, con)
        dluoi.DataSource = Nothing
        ds.Tables(_bang).Clear()
        DA.Fill(ds, _bang)
        DA.Dispose()
        dluoi.DataSource = ds.Tables(_bang)
    End Sub

    Private Sub XoaDong(ByVal id As Object)
        Dim cmd As New OleDbCommand("delete from " & _bang & " where id=?", con)
        cmd.Parameters.AddWithValue("id", id)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            LoadData()
        Finally
            con.Close()
        End Try
    End Sub


End Class
