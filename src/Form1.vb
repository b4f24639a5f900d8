' Stores named formulas and evaluates them. Saved entries sit in DataSet.Table1, which the adapter
' fills and kousiki.xml then merges into. Each add or delete rewrites the whole DataSet to that
' file. Clicking a saved row copies its fields into the text boxes. Setting TB2 splits the formula
' on spaces into a one-row grid, with editable variable cells and read-only constant cells in
' alternation. Button3 joins those cells back into one string, passes it to mcCalc and shows the
' result.
Imports Project1.DataSet1TableAdapters

Public Class Form1
    ''' <summary>
    ''' The file lives beside the running assembly; the add and delete handlers write it and
    ''' MergeSaved reads it.
    ''' </summary>
    Dim path As String = GetAppPath() & "\kousiki.xml"
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初期古値
        T1TA.Fill(DataSet.Table1)
        ' Merged after Fill, so the saved file loads on top of the adapter's rows: a row of the
        ' file replaces the row with the same No.
        MergeSaved()
        DGV2.Columns.Item(0).Visible = False
    End Sub

    ''' <summary>
    ''' Counts the filled boxes so that Button1 is enabled only when both Na1 and Na2 have text; Na3
    ''' and Na4 may stay empty.
    ''' </summary>
    Private Sub touroku()
        Dim ct As Integer = 0
        If Na1.Text = "" Then
        Else
            ct += 1
        End If
        If Na2.Text = "" Then
        Else
            ct += 1
        End If
        If ct = 2 Then
            Button1.Enabled = True
        Else : Button1.Enabled = False
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Na1.TextChanged
        touroku()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Na2.TextChanged
        touroku()
    End Sub

    Private Sub TB2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB2.TextChanged
        ' A Boolean set to Nothing is False, so a formula with no space makes its single cell a
        ' variable.
        Dim dkt As Boolean = Nothing
        Dim sb() As String = Nothing
        sb = TB2.Text.Split(CChar(" "))
        Dim mSt As Integer = sb.Length
        DGV1.Columns.Clear()
        DGV1.ColumnCount = mSt
        DGV1.Rows.Add(sb)
        Dim a As Integer = 0
        ' For example, "x + 2" gives x as 変数, + as read-only 定数 and 2 as 変数, while " + x" starts
        ' with an empty token marked 定数, then + as 変数 and x as 定数.
        If TB2.Text.Contains(" ") Then
            If TB2.Text.Substring(0, 1) = " " Then
                dkt = True
            Else
                dkt = False
            End If
        End If
        While mSt > a
            If dkt = False Then
                DGV1.Columns.Item(a).Name = "変数"
                dkt = True
            Else
                DGV1.Columns.Item(a).Name = "定数"
                DGV1.Item(a, 0).ReadOnly = True
                dkt = False
            End If
            a += 1
        End While
        ' Mono doesn't apply AutoSizeColumnsMode.AllCells to rows added in code, so size them here.
        DGV1.AutoResizeColumns()
    End Sub

    '後からそのアプリケーションのパス取得メソッドできた
    'フォルダ
    Shared Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName( _
            System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim No As Integer = DGV2.RowCount
        ' After a delete, the row count can be a No that a remaining row still holds.
        Do Until DataSet.Table1.FindByNo(Str(No)) Is Nothing
            No += 1
        Loop
        ' Str puts a leading space before non-negative numbers, so keys look like " 3" and
        ' FindByNo above is given the same form; for example, with keys " 0", " 2", " 3" and a
        ' count of 3, " 3" is taken and the loop settles on " 4".
        DataSet.Table1.Rows.Add(Str(No), _
                                Na1.Text, _
                                Na2.Text, _
                                Na3.Text, _
                                Na4.Text)
        Na1.Text = ""
        Na2.Text = ""
        Na3.Text = ""
        Na4.Text = ""
        ' The schema is written along with the data so that MergeSaved can read the file back with
        ' ReadSchema.
        DataSet.WriteXml(path, System.Data.XmlWriteMode.WriteSchema)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' DGV1 has no cells to read until a formula is chosen.
        If DGV1.RowCount = 0 Then Exit Sub
        Dim sb() As String = Nothing
        sb = TB2.Text.Split(CChar(" "))
        Dim mSt As Integer = sb.Length
        Dim a As Integer = 0
        Dim sanchi As String = ""
        ' Reads as many cells as TB2 has tokens, matching the columns TB2_TextChanged built, so
        ' values typed into variable cells go into the string as entered.
        While mSt > a
            sanchi &= DGV1.Item(a, 0).Value.ToString
            a += 1
        End While
        Dim s As New mcCalc()
        Kekkasiki.Text = sanchi & "="
        ' Val gives 0 for text that does not start with a number; the Double is then rounded to 15
        ' decimals and cut to 32 characters for display.
        Dim x As Double = Val(s.evaluate(sanchi))
        kekka.Text = Strings.Left(CStr(Math.Round(x, 15)), 32)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If DGV2.CurrentCell Is Nothing Then Exit Sub
        Dim r As Integer = DGV2.CurrentCell.RowIndex
        If r < 0 Then Exit Sub
        ' Removes the entry at the grid's current row index through the binding source, then
        ' rewrites the file so it matches the table.
        Table1BindingSource1.RemoveAt(r)
        DataSet.WriteXml(path, System.Data.XmlWriteMode.WriteSchema)

    End Sub

    Private Sub DGV2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV2.CellClick
        If DGV2.SelectedRows Is Nothing Then
            Exit Sub
        End If
        ' Setting TB2 fires TB2_TextChanged, which rebuilds DGV1 for the chosen formula; an empty
        ' cell leaves the box's previous text in place.
        Dim rc As Integer = DGV2.CurrentRow.Index
        If rc >= 0 Then
            If DGV2.Item(1, rc).Value.ToString = "" Then
            Else
                TB1.Text = DGV2.Item(1, rc).Value.ToString
            End If
            If DGV2.Item(2, rc).Value.ToString = "" Then
            Else
                TB2.Text = DGV2.Item(2, rc).Value.ToString
            End If
            If DGV2.Item(4, rc).Value.ToString = "" Then
            Else
                TB3.Text = DGV2.Item(4, rc).Value.ToString
            End If
        Else
        End If
    End Sub

    Private Sub TP3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TP3.Click
        MergeSaved()
    End Sub

    ''' <summary>
    ''' Reads kousiki.xml, where it exists, and merges it into DataSet by No.
    ''' </summary>
    Private Sub MergeSaved()
        ' With no file, nothing is merged and the table keeps only the adapter's rows.
        If System.IO.File.Exists(path) Then
            Dim saved As New DataSet1
            saved.ReadXml(path, System.Data.XmlReadMode.ReadSchema)
            DataSet.Merge(saved)
        End If
    End Sub

End Class
