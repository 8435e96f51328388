' Edits the rows of the table named by _bang, one record at a time: a dv value, _sltruong fields
' d1..dN shown in textbox1..textboxN, and an id. Load builds the select into the field msql and
' fills ds from it. Every save or delete runs a positional-parameter OleDb command, then refills
' ds with that same select and calls ShowData to copy row CurrentRow into the boxes. The
' navigation buttons only move CurrentRow. The grid dluoi inside thung shows the whole table for
' row edits, deletes and a filter on dv. Bghi_Click and Bxoa_Click open con themselves, so it must
' be closed before they run.
Imports System.Data.OleDb

Partial Public Class nhap
    Inherits System.Windows.Forms.Form

    Private Sub nhap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim adp As New OleDbDataAdapter

        ' The title comes from the first two characters of _bang; any other prefix leaves the
        ' title unchanged.
        If Mid(_bang, 1, 2) = "hd" Then Me.Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Me.Text = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "ha" Then Me.Text = "Thống kê cấp tỉnh + huyện"
        dv.Text = ""

        ' Controls looks controls up by name without regard to case, so "textbox1" finds a control
        ' named TextBox1.
        For i As Integer = 1 To _sltruong
            Controls("label" & i.ToString).Text = "D" & i
            Controls("textbox" & i.ToString).Text = ""
        Next

        For Each ctr As Control In Controls
            If TypeOf ctr Is TextBox Then
                ' Mid compares with case, so only boxes whose names start with exactly "TextBox"
                ' get the digit filter; dv and tid are left free.
                If Mid(ctr.Name, 1, 7) = "TextBox" Then AddHandler ctr.KeyPress, AddressOf txt_KeyPress
            End If
        Next

        con.ConnectionString = _fdata
        CurrentRow = 0
        con.Open()
        ' With _sltruong = 3 this builds "select dv,d1 as d1,d2 as d2,d3 as d3,id from " plus
        ' _bang, so dv is column 0, d1..d3 are columns 1..3 and id is column _sltruong + 1 = 4.
        ' Each reload after a write reuses this Me.msql.
        msql = "select dv"
        For i As Integer = 1 To _sltruong
            msql &= ",d" & i.ToString & " as d" & i.ToString
        Next
        msql &= ",id" & " from " & _bang

        adp = New OleDbDataAdapter(msql, con)
        adp.Fill(ds, _bang)
        adp.Dispose()
        ShowData(CurrentRow)

        con.Close()

    End Sub

    ''' <summary>
    ''' An index outside the rows throws inside the Try and is dropped, leaving the boxes with what
    ''' they held. On an empty table every box is cleared instead, whatever vitri is.
    ''' </summary>
    Sub ShowData(ByVal vitri As Integer)
        If ds.Tables(_bang).Rows.Count > 0 Then
            Try
                dv.Text = ds.Tables(_bang).Rows(vitri).Item("dv").ToString
                tid.Text = ds.Tables(_bang).Rows(vitri).Item("id").ToString
                For i As Integer = 1 To _sltruong
                    Controls("textbox" & i.ToString).Text = ds.Tables(_bang).Rows(vitri).Item("d" & i.ToString).ToString
                Next
            Catch ex As Exception
            End Try
        Else
            dv.Text = Nothing
            tid.Text = Nothing
            For i As Integer = 1 To _sltruong
                Controls("textbox" & i.ToString).Text = Nothing
            Next
        End If

    End Sub

    Private Sub ExitNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitNow.Click
        ' A record that has no id yet is saved before the form closes; Bghi_Click does nothing
        ' when dv is empty.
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
        If CurrentRow <> 0 Then
            CurrentRow -= 1
            ShowData(CurrentRow)
        Else : MsgBox("Bản ghi đầu!")
        End If
    End Sub
    Private Sub Forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Forward.Click
        ' The test is against the last index, so a press on the last row only shows the message.
        If CurrentRow = ds.Tables(_bang).Rows.Count - 1 Then
            MsgBox("Bản ghi cuối!")
        Else
            CurrentRow += 1
            ShowData(CurrentRow)
        End If
    End Sub
    Private Sub Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last.Click
        ' On an empty table this sets -1, and ShowData then only clears the boxes.
        CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub nhap_down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter and Down move focus forward as Tab would, and Up moves it back as Shift+Tab;
        ' SuppressKeyPress keeps the key itself from reaching the box.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Or e.KeyData = Keys.Up Then
            e.SuppressKeyPress = True
            If e.KeyData = Keys.Up Then
                SendKeys.Send("+{TAB}")
            Else
                SendKeys.Send("{TAB}")
            End If
        End If
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Backspace and characters that Char.IsNumber accepts get through; every other key is
        ' dropped.
        If e.KeyChar <> ChrW(Keys.Back) Then
            If Char.IsNumber(e.KeyChar) = False Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' An empty dv saves nothing. An empty tid means a new record and gives an insert; otherwise
    ''' the row with that id is updated. The local msql hides the field, so the reload below uses
    ''' the select kept in Me.msql.
    ''' </summary>
    Private Sub Bghi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bghi.Click
        Dim cmd As New OleDbCommand
        Dim adp As New OleDbDataAdapter
        Dim msql As String


        If dv.Text <> Nothing Then
            If tid.Text = Nothing Then
                ' With _sltruong = 2 this gives "insert into T (dv,d1,d2) values(?,?,?)". OleDb
                ' binds ? by position, so parameters must be added in the same order as the
                ' columns.
                msql = "insert into " & _bang & " (dv"
                For i As Integer = 1 To _sltruong
                    msql &= ",d" & i.ToString
                Next
                msql &= ") values(?"
                cmd.Parameters.AddWithValue("?", dv.Text)
                For i As Integer = 1 To _sltruong
                    ' An empty box is set to "0" on the form before its value is taken, so the box
                    ' shows what was stored.
                    If String.IsNullOrEmpty(Controls("textbox" & i.ToString).Text) Then Controls("textbox" & i.ToString).Text = "0"
                    msql &= ",?"
                    cmd.Parameters.AddWithValue("?", Controls("textbox" & i.ToString).Text)
                Next
                msql &= ")"
                con.Open()
                cmd.CommandText = msql
                cmd.Connection = con
                ' A failed write closes the connection too, so that the next one can open it.
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    con.Close()
                    Throw
                End Try
                cmd.Dispose()
                ds.Dispose()
                adp.Dispose()
                ds.Clear()
                adp = New OleDbDataAdapter(Me.msql, con)
                adp.Fill(ds, _bang)
                adp.Dispose()
                con.Close()
                ' After an insert the form moves to the last row of the reload.
                CurrentRow = ds.Tables(_bang).Rows.Count - 1
                ShowData(CurrentRow)
            Else
                msql = "update " & _bang & " set dv=?"
                cmd.Parameters.AddWithValue("?", dv.Text)
                For i As Integer = 1 To _sltruong
                    If String.IsNullOrEmpty(Controls("textbox" & i.ToString).Text) Then Controls("textbox" & i.ToString).Text = "0"
                    msql &= ",d" & i.ToString & "=?"
                    cmd.Parameters.AddWithValue("?", Controls("textbox" & i.ToString).Text)
                Next
                ' The id parameter is added last because its ? is the last one in the text.
                msql &= " where id=?"
                cmd.Parameters.AddWithValue("?", tid.Text)
                con.Open()
                cmd.CommandText = msql
                cmd.Connection = con
                ' A failed write closes the connection too, so that the next one can open it.
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    con.Close()
                    Throw
                End Try
                cmd.Dispose()
                ds.Dispose()
                adp.Dispose()
                ds.Clear()
                adp = New OleDbDataAdapter(Me.msql, con)
                adp.Fill(ds, _bang)
                adp.Dispose()
                con.Close()
                ' An update keeps the same CurrentRow index after the reload.
                ShowData(CurrentRow)
            End If
        End If
    End Sub

    Private Sub dv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dv.TextChanged
        Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "1=1").Trim
    End Sub

    Private Sub dv_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dv.Validating
        Dim sodong As Integer
        If dv.Text.Trim = Nothing Then
            _xgiatri = ""
            ' _xgiatri is emptied first so that a value left from an earlier pick is not reused.
            ' Whatever it holds after the dialog closes becomes dv.
            tracuu.ShowDialog()
            dv.Text = _xgiatri
        Else
            Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "1=1").Trim
            ' An empty lookup result cancels validation, so focus stays in dv.
            If Ltendv.Text = Nothing Then
                MsgBox("Nhập không đúng đơn vị!")
                e.Cancel = True
            End If
            sodong = ds.Tables(_bang).Rows.Count
            ' Rows are checked against the cached ds, not the database. A new record has an empty
            ' tid, so any row with the same dv matches.
            For i As Integer = 0 To sodong - 1
                ' A unit that another record holds only gives a warning and does not cancel.
                ' Trailing spaces in the stored value are ignored.
                If RTrim(ds.Tables(_bang).Rows(i).Item("dv").ToString) = dv.Text And ds.Tables(_bang).Rows(i).Item("id").ToString <> tid.Text Then MsgBox("Đơn vị này đã nhập rồi!")
            Next
        End If
    End Sub
    Private Sub Bshowdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bshowdata.Click
        ' The grid opens only when the table has rows and the shown record has an id, that is,
        ' after the record was saved.
        If ds.Tables(_bang).Rows.Count > 0 And tid.Text <> Nothing Then
            ' The grid is shown before it binds: Mono's grid binds anew when it first shows,
            ' and the column settings below would be lost.
            thung.Visible = True
            dluoi.DataSource = ds.Tables(_bang)
            dluoi.Columns(0).Frozen = True
            ' With _sltruong = 3 the id is column 4 and is made read-only; column 0, dv, stays
            ' frozen while scrolling.
            dluoi.Columns(_sltruong + 1).ReadOnly = True
            dluoi.Columns(_sltruong + 1).DefaultCellStyle.BackColor = Color.AntiqueWhite
            dluoi.Columns(0).DefaultCellStyle.BackColor = Color.AntiqueWhite
            dluoi.ColumnHeadersDefaultCellStyle.BackColor = Color.AntiqueWhite
            dluoi.Focus()
        Else
            MsgBox("Không có dữ liệu hoặc chưa ghi lại thông tin")
        End If
    End Sub

    Private Sub bthungt_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CurrentRow = dluoi.CurrentRow.Index
        ShowData(CurrentRow)
        thung.Visible = False
    End Sub

    Private Sub Bthem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bthem.Click
        ' A record not yet saved is written first, then every box is cleared for a new entry with
        ' an empty tid, which makes the next save an insert.
        If tid.Text = Nothing Then Bghi_Click(sender, e)
        dv.Clear()
        tid.Clear()
        For i As Integer = 1 To _sltruong
            Controls("textbox" & i.ToString).Text = ""
        Next
        dv.Select()
        tid.Text = Nothing
    End Sub

    Private Sub Bxoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bxoa.Click
        Dim cmd As New OleDbCommand
        Dim adp As New OleDbDataAdapter
        Dim msql As String

        ' Nothing is deleted while the shown record has no id.
        If tid.Text = Nothing Then
        Else

            msql = "delete from " & _bang & " where id=?"
            con.Open()
            cmd = New OleDbCommand(msql, con)
            cmd.Parameters.AddWithValue("?", tid.Text)
            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                con.Close()
                Throw
            End Try
            cmd.Dispose()
            ds.Dispose()
            adp.Dispose()
            ds.Clear()
            MsgBox("Một bản ghi đã bị xoá!")
            adp = New OleDbDataAdapter(Me.msql, con)
            adp.Fill(ds, _bang)
            adp.Dispose()
            con.Close()
            ' After a delete the form goes back to the first row.
            CurrentRow = 0
            ShowData(CurrentRow)

        End If
    End Sub

    Private Sub bthungt_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles bthungt.Click
        Dim dong As DataGridViewRow
        Dim sodong As Integer
        Dim idbiendoi As String

        ' The grid row is matched to the table by its id cell rather than by index, since a filter
        ' can hide rows and shift indexes. If no row matches, CurrentRow is kept.
        dong = dluoi.Rows(dluoi.CurrentRow.Index)
        idbiendoi = dong.Cells(_sltruong + 1).Value.ToString

        sodong = ds.Tables(_bang).Rows.Count
        For i As Integer = 0 To sodong - 1
            If ds.Tables(_bang).Rows(i).Item("id").ToString = idbiendoi Then CurrentRow = i
        Next

        ShowData(CurrentRow)

        thung.Visible = False
        ' The grid lets go of the table, so that the form's reloads do not reach it; it binds
        ' again when shown.
        dluoi.DataSource = Nothing

    End Sub

    Private Sub Bghilai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bghilai.Click
        Dim cmd As New OleDbCommand
        Dim adp As New OleDbDataAdapter
        Dim dong As DataGridViewRow
        dong = dluoi.Rows(dluoi.CurrentRow.Index)
        ' Unlike Bghi_Click, this replaces con with a new connection, so an open con does not
        ' block it.
        con = New OleDbConnection(_fdata)
        Dim msql As String

        con.Open()
        Dim id As String
        id = dong.Cells(_sltruong + 1).Value.ToString
        ' A grid row with an id cell is updated. The grid's new row has an empty id and is
        ' inserted, with empty cells stored as "0".
        If id <> Nothing Then
            msql = "update " & _bang & " set dv=?"
            cmd.Parameters.AddWithValue("?", dong.Cells(0).Value.ToString)
            For i As Integer = 1 To _sltruong
                msql &= ",D" & i.ToString & "=?"
                cmd.Parameters.AddWithValue("?", dong.Cells(i).Value.ToString)
            Next
            msql &= " where id = ?"
            cmd.Parameters.AddWithValue("?", id)
        Else
            msql = "insert into " & _bang & "(dv"
            For i As Integer = 1 To _sltruong
                msql &= ",D" & i.ToString
            Next
            msql &= ") values (?"
            cmd.Parameters.AddWithValue("?", dong.Cells(0).Value.ToString)
            For i As Integer = 1 To _sltruong
                If dong.Cells(i).Value.ToString = Nothing Then
                    id = "0"
                Else
                    id = dong.Cells(i).Value.ToString
                End If
                msql &= ",?"
                cmd.Parameters.AddWithValue("?", id)
            Next
            msql &= ")"
        End If

        Try
            cmd.CommandText = msql
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            MsgBox("Một bản ghi đã được cập nhật!")
        Catch ex As Exception
            ' A failed write only shows a message; the reload below still runs, so the grid shows
            ' what the database holds.
            MsgBox("Dữ liệu chưa hợp lệ!")
        End Try
        ' The grid lets go of the table while it reloads and binds again after: Mono's grid
        ' fails when the table it shows is cleared under its current cell.
        dluoi.DataSource = Nothing
        ds.Clear()
        adp = New OleDbDataAdapter(Me.msql, con)
        adp.Fill(ds, _bang)
        ' Bshowdata_Click binds the grid again and sets up its columns; it shows a message instead
        ' if tid is empty.
        Bshowdata_Click(sender, e)
        con.Close()
        cmd.Dispose()
    End Sub

    Private Sub Bxoadong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bxoadong.Click

        Dim cmd As New OleDbCommand
        Dim adp As New OleDbDataAdapter
        Dim dong As DataGridViewRow
        Dim idbiendoi As String
        Dim msql As String

        dong = dluoi.Rows(dluoi.CurrentRow.Index)

        idbiendoi = dong.Cells(_sltruong + 1).Value.ToString
        ' The grid's new row has no id, so selecting it and pressing delete does nothing.
        If idbiendoi <> Nothing Then
            con = New OleDbConnection(_fdata)
            con.Open()
            msql = "delete from " & _bang & " where id=?"
            Try
                cmd = New OleDbCommand(msql, con)
                cmd.Parameters.AddWithValue("?", idbiendoi)
                cmd.ExecuteNonQuery()
                MsgBox("Một bản ghi đã xóa!")
            Catch ex As Exception
                MsgBox("Dữ liệu chưa hợp lệ!")
            End Try
            dluoi.DataSource = Nothing
            ds.Clear()
            adp = New OleDbDataAdapter(Me.msql, con)
            adp.Fill(ds, _bang)
            Bshowdata_Click(sender, e)
            adp.Dispose()
            con.Close()
            cmd.Dispose()
        End If
    End Sub

    Private Sub Bloc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bloc.Click
        Dim s As String
        s = " true "
        ' " true " shows every row. Otherwise only rows whose dv equals the text exactly are
        ' shown; a ' in the text is doubled, as the filter's quoting wants.
        If ldv.Text <> Nothing Then s = " dv='" & ldv.Text.Replace("'", "''") & "'"
        ' Mono's grid shows no row any more once a filter has left none, unless its new row is
        ' taken away while the filter changes.
        dluoi.AllowUserToAddRows = False
        ' The filter is set on the table's DefaultView, which the bound grid shows; the rows in ds
        ' are not changed.
        ds.Tables(_bang).DefaultView.RowFilter = s
        dluoi.AllowUserToAddRows = True
        dluoi.Refresh()
    End Sub
End Class
