Imports System.IO
Imports Mono.Data.Sqlite

Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly xml As String = Path.Combine(Form1.GetAppPath(), "kousiki.xml")
    Private ReadOnly db As String = Path.Combine(Form1.GetAppPath(), "kousiki.db")
    Private ReadOnly shipped As Byte()
    Private form As Form1

    Public Sub New()
        shipped = File.ReadAllBytes(db)
        File.Delete(xml)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
        File.WriteAllBytes(db, shipped)
        File.Delete(xml)
    End Sub

    Private Sub AddToDatabase(ByVal no As String, ByVal name As String)
        Using connection As New SqliteConnection("Data Source=" & db)
            connection.Open()
            Using command As New SqliteCommand("INSERT INTO Table1 (No, 名称, 計算式) VALUES (@no, @name, 'a + b')", connection)
                command.Parameters.AddWithValue("@no", no)
                command.Parameters.AddWithValue("@name", name)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub Open()
        If form IsNot Nothing Then form.Dispose()
        form = New Form1()
        form.Show()
    End Sub

    Private Sub Register(ByVal name As String, ByVal formula As String, Optional ByVal comment As String = "")
        form.Na1.Text = name
        form.Na2.Text = formula
        form.Na4.Text = comment
        form.Button1.PerformClick()
    End Sub

    Private Sub ClickRow(ByVal row As Integer)
        form.DGV2.CurrentCell = form.DGV2(1, row)
        Raise(form.DGV2, "OnCellClick", New DataGridViewCellEventArgs(1, row))
    End Sub

    Private Shared Function Names(ByVal table As DataSet1.Table1DataTable) As String
        Return String.Join(",", table.Cast(Of DataSet1.Table1Row).Select(Function(r) r.No & "=" & r.名称))
    End Function

    Private Function SavedNames() As String
        Dim saved As New DataSet1
        saved.ReadXml(xml, System.Data.XmlReadMode.ReadSchema)
        Return Names(saved.Table1)
    End Function

    <Fact>
    Public Sub FillClearsTheTableFirstOnlyWhenAsked()
        AddToDatabase(" 0", "a")
        AddToDatabase(" 1", "b")
        Dim table As New DataSet1.Table1DataTable
        Dim adapter As New DataSet1TableAdapters.Table1TableAdapter With {.ClearBeforeFill = True}
        table.AddTable1Row("x", "old", "", "", "")
        Assert.Equal(2, adapter.Fill(table))
        Assert.Equal(" 0=a, 1=b", Names(table))
        adapter.ClearBeforeFill = False
        table.AddTable1Row("x", "old", "", "", "")
        adapter.Fill(table)
        Assert.Equal(3, table.Count)
    End Sub

    <Fact>
    Public Sub RegisterNeedsNameAndFormula()
        Open()
        form.Na1.Text = "a"
        Assert.False(form.Button1.Enabled)
        form.Na2.Text = "a + b"
        Assert.True(form.Button1.Enabled)
        form.Na1.Text = ""
        Assert.False(form.Button1.Enabled)
    End Sub

End Class
