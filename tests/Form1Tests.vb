Imports System.IO
Imports Mono.Data.Sqlite

Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The database path is the same one Table1TableAdapter.Fill opens.
    ''' </summary>
    Private ReadOnly xml As String = Path.Combine(Form1.GetAppPath(), "kousiki.xml")
    Private ReadOnly db As String = Path.Combine(Form1.GetAppPath(), "kousiki.db")
    Private ReadOnly shipped As Byte()
    Private form As Form1

    Public Sub New()
        ' The shipped database bytes are kept here and written back in Dispose, so rows a test
        ' inserts never reach the next test; the saved xml is removed before and after each test.
        shipped = File.ReadAllBytes(db)
        File.Delete(xml)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
        File.WriteAllBytes(db, shipped)
        File.Delete(xml)
    End Sub

    ''' <summary>
    ''' Passing DBNull.Value as formula stores a row with no formula.
    ''' </summary>
    Private Sub AddToDatabase(ByVal no As String, ByVal name As String, Optional ByVal formula As Object = "a + b")
        Using connection As New SqliteConnection("Data Source=" & db)
            connection.Open()
            Using command As New SqliteCommand("INSERT INTO Table1 (No, 名称, 計算式) VALUES (@no, @name, @formula)", connection)
                command.Parameters.AddWithValue("@no", no)
                command.Parameters.AddWithValue("@name", name)
                command.Parameters.AddWithValue("@formula", formula)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub Open()
        ' Disposing the old form before making a new one makes each Open run Load afresh against
        ' the current database and saved file.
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
        ' Setting CurrentCell alone raises no CellClick, so OnCellClick is invoked as a mouse
        ' click would invoke it.
        form.DGV2.CurrentCell = form.DGV2(1, row)
        Raise(form.DGV2, "OnCellClick", New DataGridViewCellEventArgs(1, row))
    End Sub

    Private Shared Function Names(ByVal table As DataSet1.Table1DataTable) As String
        ' Joins rows as No=name pairs; the No values carry a leading space, giving " 0=a, 1=b".
        Return String.Join(",", table.Cast(Of DataSet1.Table1Row).Select(Function(r) r.No & "=" & r.名称))
    End Function

    Private Function SavedNames() As String
        Dim saved As New DataSet1
        saved.ReadXml(xml, System.Data.XmlReadMode.ReadSchema)
        Return Names(saved.Table1)
    End Function

    <Fact>
    Public Sub LoadListsTheDatabaseRows()
        AddToDatabase(" 0", "円の面積")
        AddToDatabase(" 1", "台形", DBNull.Value)
        Open()
        Assert.Equal(2, form.DGV2.RowCount)
        Assert.Equal("台形", form.DGV2(1, 1).Value)
        ' A null formula leaves TB2 as it was.
        ClickRow(1)
        Assert.Equal("台形", form.TB1.Text)
        Assert.Equal("", form.TB2.Text)
    End Sub

    <Fact>
    Public Sub FillClearsTheTableFirstOnlyWhenAsked()
        AddToDatabase(" 0", "a")
        AddToDatabase(" 1", "b")
        Dim table As New DataSet1.Table1DataTable
        Dim adapter As New DataSet1TableAdapters.Table1TableAdapter With {.ClearBeforeFill = True}
        table.AddTable1Row("x", "old", "", "", "")
        ' The old x row is cleared first, and Fill reports the two database rows.
        Assert.Equal(2, adapter.Fill(table))
        Assert.Equal(" 0=a, 1=b", Names(table))
        adapter.ClearBeforeFill = False
        table.AddTable1Row("x", "old", "", "", "")
        ' Without clearing, the new x stays, yet the refill brings the total only to 3 rather than
        ' 5.
        adapter.Fill(table)
        Assert.Equal(3, table.Count)
    End Sub

    <Fact>
    Public Sub SavedFileLoadsOnTopOfTheDatabaseAndReloadsOnePerNo()
        Open()
        Register("changed", "a + b")
        AddToDatabase(" 0", "original")
        AddToDatabase(" 5", "kept")
        Open()
        ' Row 0 from the saved xml, registered while the database was empty, wins over the
        ' database's 0=original; 5=kept comes only from the database.
        Assert.Equal(" 0=changed, 5=kept", Names(form.DataSet.Table1))
        Register("added", "a + b")
        ' Clicking TP3 reloads with still one row per No, and the newly registered row is kept as
        ' 2=added.
        Raise(form.TP3, "OnClick", EventArgs.Empty)
        Assert.Equal(" 0=changed, 5=kept, 2=added", Names(form.DataSet.Table1))
    End Sub

    <Fact>
    Public Sub RegisterNeedsNameAndFormula()
        Open()
        form.Na1.Text = "a"
        ' Button1 is enabled only while both the name box and the formula box hold text.
        Assert.False(form.Button1.Enabled)
        form.Na2.Text = "a + b"
        Assert.True(form.Button1.Enabled)
        form.Na1.Text = ""
        Assert.False(form.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub RegisterDeleteAndRegisterKeepDistinctNumbers()
        Open()
        ' With no rows there is no current cell, and there is nothing to delete.
        form.Button4.PerformClick()
        Register("first", "1 + 2")
        Register("second", "3 + 4")
        ClickRow(0)
        form.Button4.PerformClick()
        Register("third", "5 + 6")
        ' Deleting first leaves second at 1, and third gets 2 rather than repeating 1; the saved
        ' xml matches the table.
        Assert.Equal(" 1=second, 2=third", Names(form.DataSet.Table1))
        Assert.Equal(" 1=second, 2=third", SavedNames())
        ' Button2 hides the form.
        form.Button2.PerformClick()
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub SelectingARowSplitsTheFormulaAndEqualsEvaluatesIt()
        Open()
        ' ＝ before a formula is chosen has nothing to calculate.
        form.TabControl1.SelectedTab = form.TP2
        form.Button3.PerformClick()
        Assert.Equal("", form.kekka.Text)
        Register("和", "a + b", "足し算")
        ClickRow(0)
        Assert.Equal("和", form.TB1.Text)
        Assert.Equal("a + b", form.TB2.Text)
        Assert.Equal("足し算", form.TB3.Text)
        ' The formula a + b yields one column per token, with the operand columns around the
        ' column for +. The first operand cell is editable and the operator cell is read-only.
        Assert.Equal({"変数", "定数", "変数"}, form.DGV1.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name))
        ' Each column is at least as wide as its header text measured in the grid's font.
        Assert.All(form.DGV1.Columns.Cast(Of DataGridViewColumn), Sub(c) Assert.True(c.Width >= TextRenderer.MeasureText(c.HeaderText, form.DGV1.Font).Width))
        Assert.False(form.DGV1(0, 0).ReadOnly)
        Assert.True(form.DGV1(1, 0).ReadOnly)
        form.DGV1(0, 0).Value = "2"
        form.DGV1(2, 0).Value = "5"
        ' Button3 puts the cell values in place of a and b, showing 2+5= and its value 7.
        form.Button3.PerformClick()
        Assert.Equal("2+5=", form.Kekkasiki.Text)
        Assert.Equal("7", form.kekka.Text)
    End Sub

End Class
