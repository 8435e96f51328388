Partial Class tracuu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the whole unit table of the common database into the grid; chon takes the code from
    ''' its first column, the column htracuu matches on.
    ''' </summary>
    Private Sub tracuu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim con As New OleDbConnection(_fchung)
        Dim ds As New DataSet
        con.Open()
        Dim adp As New OleDbDataAdapter("select * from dv", con)
        adp.Fill(ds, "dv")
        con.Close()
        dluoi.DataSource = ds.Tables("dv")
    End Sub

    ' The chosen row's code goes to _xgiatri; closing without a choice leaves it as it was.
    Private Sub chon()
        ' With no current row, _xgiatri is left unchanged; dv_Validating in nhap empties it before
        ' opening this dialog, so dv stays empty.
        If dluoi.CurrentRow IsNot Nothing Then _xgiatri = dluoi.CurrentRow.Cells(0).Value.ToString
        Me.Close()
    End Sub

    Private Sub dluoi_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dluoi.CellDoubleClick
        chon()
    End Sub

    Private Sub dluoi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dluoi.KeyDown
        ' Enter chooses the current row through chon, just as a double-click does.
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            chon()
        End If
    End Sub
End Class
