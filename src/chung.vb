''' <summary>
''' The settings that the form nhap reads, the lookup of a name in a common table, and the start.
''' </summary>
Module chung
    ' The table that nhap enters; its first two letters (hd, td or ha) choose the title.
    Public _bang As String
    ' How many fields d1..dN the table has, at most 74.
    Public _sltruong As Integer
    ' Connection strings of the data database and of the common database that holds the unit list.
    Public _fdata As String
    Public _fchung As String
    ' The code chosen in the lookup dialog tracuu.
    Public _xgiatri As String

    Sub Main(ByVal args() As String)
        caidat(args)
        Application.Run(New nhap)
    End Sub

    ' The command line holds: data file, common file, table, number of fields.
    Sub caidat(ByVal args() As String)
        _fdata = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & args(0)
        _fchung = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & args(1)
        _bang = args(2)
        _sltruong = CInt(args(3))
    End Sub

    ' Looks giatri up in column bang of table bang, under dieukien, and returns the name beside
    ' it, or "" where there is none.
    Function htracuu(ByVal giatri As String, ByVal fcon As String, ByVal bang As String, ByVal dieukien As String) As String
        Dim con As New OleDbConnection(fcon)
        Dim cmd As New OleDbCommand("select * from " & bang & " where " & dieukien & " and " & bang & "=?", con)
        Dim ds As New DataSet
        cmd.Parameters.AddWithValue("?", giatri)
        con.Open()
        Dim adp As New OleDbDataAdapter(cmd)
        adp.Fill(ds, bang)
        con.Close()
        If ds.Tables(bang).Rows.Count = 0 Then Return ""
        Return ds.Tables(bang).Rows(0).Item(1).ToString
    End Function
End Module
