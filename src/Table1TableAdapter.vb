Imports Mono.Data.Sqlite

Namespace DataSet1TableAdapters

    ''' <summary>
    ''' Fills DataSet1's Table1 from kousiki.db, the SQLite database in the program's folder.
    ''' </summary>
    <System.ComponentModel.DesignerCategory("code")> _
    Public Class Table1TableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Left False, Fill adds the rows it reads to whatever the table already holds.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        Public Function Fill(ByVal dataTable As DataSet1.Table1DataTable) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim db As String = System.IO.Path.Combine(Form1.GetAppPath(), "kousiki.db")
            ' Each call opens and closes its own connection, so nothing stays open between fills.
            Using connection As New SqliteConnection("Data Source=" & db)
                Using adapter As New SqliteDataAdapter("SELECT No, 名称, 計算式, 公式種類, ﾕｰｻﾞｰｺﾒﾝﾄ FROM Table1", connection)
                    ' Returns the count that the data adapter reports, which is 2 for a two-row
                    ' Table1.
                    Return adapter.Fill(dataTable)
                End Using
            End Using
        End Function
    End Class

End Namespace
