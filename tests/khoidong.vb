' The start and the unit check, through nhap as the program starts it.
Public Class khoidong
    Inherits thunhap

    ''' <summary>
    ''' Each case gives the table, its count of fields, the expected form title, and the unit and
    ''' first field of its first record.
    ''' </summary>
    <Theory>
    <InlineData("hd01", 5, "Thống kê cấp huyện", "H01", "12")>
    <InlineData("td01", 3, "Thống kê cấp tỉnh", "T01", "150")>
    <InlineData("ha01", 4, "Thống kê cấp tỉnh + huyện", "T01", "150")>
    Sub mo_bang_voi_tieude_nhan_va_banghi_dau(ByVal bang As String, ByVal n As Integer, ByVal tieude As String, ByVal dv As String, ByVal d1 As String)
        f = batdau(bang, n)
        Assert.Equal(tieude, f.Text)
        Assert.Equal("D1", f.Label1.Text)
        ' Labels up to n get the texts D1 to Dn, while Label(n+1) keeps its own name, so only n
        ' fields are shown.
        Assert.Equal("D" & n, f.Controls("Label" & n).Text)
        Assert.Equal("Label" & n + 1, f.Controls("Label" & n + 1).Text)
        Assert.Equal(dv, f.dv.Text)
        Assert.Equal(d1, f.TextBox1.Text)
        Assert.Empty(thongbao)
    End Sub

    <Fact>
    Sub don_vi_biet_thi_hien_ten_la_thi_bi_tu_choi()
        f = batdau("hd01", 5)
        Assert.Equal("Huyện Đông", f.Ltendv.Text)
        ' Leaving the unit of the shown record warns of nothing.
        f.dv.Focus()
        f.TextBox1.Focus()
        cho()
        Assert.Empty(thongbao)

        ' After Bthem, leaving dv checks the typed unit, unlike the shown record above.
        bam(f.Bthem)
        f.dv.Text = "X99"
        f.TextBox1.Focus()
        cho()
        ' An unknown unit warns once and keeps focus on dv.
        Assert.Equal({"Nhập không đúng đơn vị!"}, thongbao)
        Assert.Same(f.dv, f.ActiveControl)

        thongbao.Clear()
        f.dv.Text = "H02"
        f.TextBox1.Focus()
        cho()
        Assert.Equal("Huyện Tây", f.Ltendv.Text)
        ' A known unit that already has a record shows its name and warns, yet focus moves on.
        Assert.Equal({"Đơn vị này đã nhập rồi!"}, thongbao)
        Assert.Same(f.TextBox1, f.ActiveControl)
    End Sub

    <Fact>
    Sub don_vi_trong_mo_tracuu()
        f = batdau("hd01", 5)
        bam(f.Bthem)
        ' An empty unit opens the lookup; choosing any cell of row 3 with Enter fills dv with that
        ' row's unit.
        trongtracuu = Sub(t)
                          t.dluoi.CurrentCell = t.dluoi.Rows(3).Cells(1)
                          goi(t.dluoi, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                      End Sub
        f.TextBox1.Focus()
        cho()
        Assert.Equal("H04", f.dv.Text)
        Assert.Equal("Huyện Bắc", f.Ltendv.Text)

        trongtracuu = Sub(t)
                          t.dluoi.CurrentCell = t.dluoi.Rows(4).Cells(0)
                          goi(t.dluoi, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 4))
                      End Sub
        ' Focus goes to dv first so that leaving it runs the check again.
        f.dv.Focus()
        f.dv.Text = ""
        f.TextBox1.Focus()
        cho()
        Assert.Equal("T01", f.dv.Text)

        ' Closed without a choice, the unit stays empty.
        trongtracuu = Sub(t) t.Close()
        f.dv.Focus()
        f.dv.Text = ""
        f.TextBox1.Focus()
        cho()
        Assert.Equal("", f.dv.Text)
    End Sub
End Class
