<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Helpers: databases made from the shipped SQL, nhap started as the program starts it, and the
' modal windows it opens answered as a user would.
Module giup
    Public thumuc As String
    ' Every message box is answered with OK by a timer, and its text is kept here.
    Public thongbao As New List(Of String)
    ' What the user does in the lookup dialog when it opens.
    Public trongtracuu As Action(Of tracuu)
    Private dongho As Timer

    Function batdau(ByVal bang As String, ByVal sltruong As Integer) As nhap
        thumuc = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(thumuc)
        caidat({taodb("data"), taodb("chung"), bang, sltruong.ToString})
        thongbao.Clear()
        trongtracuu = Sub(t) t.Close()
        If dongho IsNot Nothing Then dongho.Dispose()
        dongho = New Timer With {.Interval = 30}
        AddHandler dongho.Tick, AddressOf traloi
        dongho.Start()
        Dim f As New nhap
        f.Show()
        cho()
        Return f
    End Function

    Private Sub traloi(ByVal sender As Object, ByVal e As EventArgs)
        For Each o As Form In Application.OpenForms
            If o.GetType.Name = "MessageBoxForm" Then
                thongbao.Add(o.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(o).ToString)
                o.Close()
                Exit For
            ElseIf TypeOf o Is tracuu AndAlso o.Visible Then
                trongtracuu(CType(o, tracuu))
                Exit For
            End If
        Next
    End Sub

    Private Function taodb(ByVal ten As String) As String
        Dim tep As String = IO.Path.Combine(thumuc, ten & ".db")
        Using con As New SqliteConnection("Data Source=" & tep)
            con.Open()
            Dim cmd As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ten & ".sql")), con)
            cmd.ExecuteNonQuery()
        End Using
        Return tep
    End Function

    ' The rows of the data database that a query gives, one line each, fields joined by "|".
    Function doc(ByVal sql As String) As String
        Dim dong As New List(Of String)
        Using con As New SqliteConnection("Data Source=" & IO.Path.Combine(thumuc, "data.db"))
            con.Open()
            Dim r = New SqliteCommand(sql, con).ExecuteReader()
            While r.Read()
                Dim o(r.FieldCount - 1) As Object
                r.GetValues(o)
                dong.Add(String.Join("|", o))
            End While
        End Using
        Return String.Join(vbLf, dong)
    End Function

    ' Lets the form handle what is pending, as the message loop would.
    Sub cho()
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ' Raises a control's event as the toolkit does, through its protected On... method.
    Sub goi(ByVal c As Control, ByVal ten As String, ByVal e As EventArgs)
        c.GetType.GetMethod(ten, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType}, Nothing).Invoke(c, {e})
    End Sub

    ' A click as a user makes it: the button takes the focus first.
    Sub bam(ByVal b As Button)
        b.Focus()
        b.PerformClick()
        cho()
    End Sub
End Module

' Each test class closes the form that its test started.
Public MustInherit Class thunhap
    Implements IDisposable
    Protected f As nhap

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub
End Class
