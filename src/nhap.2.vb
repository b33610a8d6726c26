Imports System.Data.OleDb
Partial Public Class nhap
    Inherits System.Windows.Forms.Form

    Private Sub nhap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DA As New OleDbDataAdapter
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
                    ' A DBNull value becomes "" through ToString.
                    Controls("textbox" & i.ToString).Text = ds.Tables(_bang).Rows(vitri).Item("d" & i.ToString).ToString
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


End Class
