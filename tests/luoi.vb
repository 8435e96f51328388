' The grid of all records: show, filter, edit, delete and back to the form.
Public Class luoi
    Inherits thunhap

    Public Sub New()
        f = batdau("hd01", 5)
    End Sub

    ' The units of the rows that the grid shows, its new row left out.
    Private Function donvi() As String
        Return String.Join(",", From r As DataGridViewRow In f.dluoi.Rows Where Not r.IsNewRow Select r.Cells(0).Value)
    End Function

    Private Sub chon(ByVal dong As Integer, ByVal cot As Integer)
        f.dluoi.Focus()
        f.dluoi.CurrentCell = f.dluoi.Rows(dong).Cells(cot)
    End Sub

    <Fact>
    Sub hien_loc_va_quay_lai()
        bam(f.Bthem)
        bam(f.Bshowdata)
        Assert.Equal({"Không có dữ liệu hoặc chưa ghi lại thông tin"}, thongbao)
        Assert.False(f.thung.Visible)

        bam(f.First)
        bam(f.Bshowdata)
        Assert.True(f.thung.Visible)
        Assert.Equal("H01,H02,H03", donvi())
        Assert.True(f.dluoi.Columns(6).ReadOnly)
        f.ldv.Text = "H02"
        bam(f.Bloc)
        Assert.Equal("H02", donvi())
        ' A unit with no record leaves no row; clearing the filter brings all rows back.
        f.ldv.Text = "H09"
        bam(f.Bloc)
        Assert.Equal("", donvi())
        f.ldv.Text = ""
        bam(f.Bloc)
        Assert.Equal("H01,H02,H03", donvi())

        chon(2, 1)
        bam(f.bthungt)
        Assert.False(f.thung.Visible)
        Assert.Equal("H03", f.dv.Text)
        Assert.Equal("3", f.tid.Text)
        bam(f.Previous)
        Assert.Equal("H02", f.dv.Text)
    End Sub

    <Fact>
    Sub ghi_lai_va_xoa_dong()
        bam(f.Bshowdata)
        f.ldv.Text = "H02"
        bam(f.Bloc)
        chon(0, 2)
        f.dluoi.BeginEdit(True)
        f.dluoi.EditingControl.Text = "44"
        bam(f.Bghilai)
        Assert.Equal({"Một bản ghi đã được cập nhật!"}, thongbao)
        Assert.Equal("H02|8|44|1|0|9|2", doc("select * from hd01 where id=2"))
        Assert.Equal("H02", donvi())
        ' An emptied cell goes to the update as '', which a number field refuses: only the
        ' failure is told.
        thongbao.Clear()
        CType(f.dluoi.DataSource, DataTable).Select("id=2")(0)("d1") = DBNull.Value
        chon(0, 2)
        bam(f.Bghilai)
        Assert.Equal({"Dữ liệu chưa hợp lệ!"}, thongbao)
        Assert.Equal("H02|8|44|1|0|9|2", doc("select * from hd01 where id=2"))
        f.ldv.Text = ""
        bam(f.Bloc)

        ' A row with no id is inserted, its empty cells as 0. The row is put in through the
        ' grid's table: typing into the grid's new row fails inside Mono's DataGridView.
        CType(f.dluoi.DataSource, DataTable).Rows.Add("H04", 7)
        chon(3, 0)
        bam(f.Bghilai)
        Assert.Equal("H04|7|0|0|0|0|4", doc("select * from hd01 where dv='H04'"))
        Assert.Equal("H01,H02,H03,H04", donvi())

        chon(0, 1)
        bam(f.Bxoadong)
        Assert.Equal({"Dữ liệu chưa hợp lệ!", "Một bản ghi đã được cập nhật!", "Một bản ghi đã xóa!"}, thongbao)
        Assert.Equal("H02,H03,H04", doc("select group_concat(dv) from hd01"))
        Assert.Equal("H02,H03,H04", donvi())
        ' A delete that the database refuses is told as a failure only.
        doc("create trigger khoa before delete on hd01 begin select raise(abort, 'khoá'); end")
        thongbao.Clear()
        chon(0, 1)
        bam(f.Bxoadong)
        Assert.Equal({"Dữ liệu chưa hợp lệ!"}, thongbao)
        Assert.Equal("H02,H03,H04", donvi())

        ' The form's own save reloads the table; the grid shows it when it opens again.
        chon(0, 1)
        bam(f.bthungt)
        f.TextBox1.Text = "9"
        bam(f.Bghi)
        bam(f.Bshowdata)
        Assert.Equal("9", f.dluoi.Rows(0).Cells(1).Value.ToString)
    End Sub
End Class
