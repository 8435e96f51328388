' The form's record jobs, read back from the form and the database.
Public Class banghi
    Inherits thunhap

    Public Sub New()
        f = batdau("hd01", 5)
    End Sub

    <Fact>
    Sub duyet_va_dung_o_dau_cuoi()
        bam(f.Last)
        Assert.Equal("H03", f.dv.Text)
        bam(f.Forward)
        Assert.Equal({"Bản ghi cuối!"}, thongbao)
        Assert.Equal("H03", f.dv.Text)
        bam(f.Previous)
        Assert.Equal("H02", f.dv.Text)
        Assert.Equal("8", f.TextBox1.Text)
        Assert.Equal("9", f.TextBox5.Text)
        bam(f.First)
        bam(f.Previous)
        Assert.Equal({"Bản ghi cuối!", "Bản ghi đầu!"}, thongbao)
        Assert.Equal("H01", f.dv.Text)
        Assert.Equal("1", f.tid.Text)
    End Sub

    <Fact>
    Sub them_roi_ghi_chen_banghi()
        bam(f.Bthem)
        Assert.Equal("", f.dv.Text)
        Assert.Equal("", f.tid.Text)
        Assert.Equal("", f.TextBox1.Text)
        ' Ghi with no unit writes nothing.
        bam(f.Bghi)
        Assert.Equal("3", doc("select count(*) from hd01"))
        ' A save that the database refuses, of a text pasted into a number field, fails and
        ' leaves the connection closed for the next save.
        f.dv.Text = "H04"
        f.TextBox1.Text = "5a"
        Assert.ThrowsAny(Of Exception)(Sub() bam(f.Bghi))

        f.dv.Text = "H04"
        f.TextBox1.Text = "5"
        f.TextBox3.Text = "2"
        bam(f.Bghi)
        Assert.Equal("H04|5|0|2|0|0|4", doc("select * from hd01 where dv='H04'"))
        Assert.Equal("4", f.tid.Text)
        Assert.Equal("0", f.TextBox2.Text)
        ' The new record is the current one: < goes to the one before it.
        bam(f.Previous)
        Assert.Equal("H03", f.dv.Text)

        ' Thêm saves a pending new record before it clears the fields.
        bam(f.Bthem)
        f.dv.Text = "T01"
        f.TextBox2.Text = "6"
        bam(f.Bthem)
        Assert.Equal("T01|0|6|0|0|0|5", doc("select * from hd01 where dv='T01'"))
        Assert.Equal("", f.TextBox2.Text)
    End Sub

    <Fact>
    Sub ghi_banghi_dang_hien_theo_id()
        bam(f.Forward)
        f.TextBox1.Text = ""
        f.TextBox2.Text = "40"
        bam(f.Bghi)
        Assert.Equal("H01|12|5|0|7|3|1" & vbLf & "H02|0|40|1|0|9|2" & vbLf & "H03|20|11|2|6|4|3", doc("select * from hd01 order by id"))
        Assert.Equal("H02", f.dv.Text)
        Assert.Equal("0", f.TextBox1.Text)
    End Sub

    <Fact>
    Sub xoa_banghi_dang_hien_roi_hien_banghi_dau()
        bam(f.Forward)
        bam(f.Bxoa)
        Assert.Equal({"Một bản ghi đã bị xoá!"}, thongbao)
        Assert.Equal("H01" & vbLf & "H03", doc("select dv from hd01"))
        Assert.Equal("H01", f.dv.Text)
        bam(f.Forward)
        Assert.Equal("H03", f.dv.Text)
        ' The same for a delete that the database refuses.
        doc("create trigger khoa before delete on hd01 begin select raise(abort, 'khoá'); end")
        Assert.ThrowsAny(Of Exception)(Sub() bam(f.Bxoa))
        f.TextBox1.Text = "1"
        bam(f.Bghi)
        Assert.Equal("H03|1|11|2|6|4|3", doc("select * from hd01 where id=3"))
    End Sub

    <Fact>
    Sub o_so_chi_nhan_chu_so_va_xoa_lui()
        For Each c As Char In "a-.," & ChrW(Keys.Space)
            Assert.True(gophim(f.TextBox74, c), c)
        Next
        For Each c As Char In "09" & ChrW(Keys.Back)
            Assert.False(gophim(f.TextBox1, c), c)
        Next
        Assert.False(gophim(f.dv, "a"c))
    End Sub

    ' Types one key into a box as the toolkit passes it on; True where the form refuses it.
    Private Shared Function gophim(ByVal o As TextBox, ByVal c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        goi(o, "OnKeyPress", e)
        Return e.Handled
    End Function

    <Fact>
    Sub thoat_ghi_banghi_moi_roi_dong()
        bam(f.Bthem)
        f.dv.Text = "T02"
        f.TextBox1.Text = "3"
        bam(f.ExitNow)
        Assert.Equal("T02|3|0|0|0|0|4", doc("select * from hd01 where id=4"))
        Assert.True(f.IsDisposed)
    End Sub
End Class
