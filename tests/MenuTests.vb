Imports System.IO

Public Class MenuTests
    Implements IDisposable

    Private ReadOnly calc As New frmCalc()

    Public Sub New()
        calc.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes every open form, including memo and about boxes a test opened. The ToList copy is
        ' needed because closing changes OpenForms while it is being walked.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub OpensTheFormulaMemo()
        calc.ToolStripMenuItem1.PerformClick()
        Dim memo As Form1 = Application.OpenForms.OfType(Of Form1).Single()
        Assert.True(memo.Visible)
        ' The menu item opens the memo form with its three tab pages.
        Assert.Equal(3, memo.TabControl1.TabPages.Count)
    End Sub

    <Fact>
    Public Sub AboutShowsTheTitleAndOkClosesIt()
        calc.バージョン情報AToolStripMenuItem.PerformClick()
        Dim about As AboutBox1 = Application.OpenForms.OfType(Of AboutBox1).Single()
        Assert.Equal("メモ関電卓", about.LabelTitle.Text)
        ' The label shows the fixed prefix followed by the four-part assembly version.
        Assert.Equal("バージョン 1.0.0.0", about.LabelVersion.Text)
        about.OKButton.PerformClick()
        Assert.False(about.Visible)
    End Sub

    ' Help.ShowHelp starts the viewer that MONO_HELP_VIEWER names, so the test checks the file.
    <Fact>
    Public Sub HelpLiesBesideTheProgram()
        Assert.True(File.Exists(Path.Combine(frmCalc.GetAppPath(), "help.chm")))
    End Sub

    <Fact>
    Public Sub ExitClosesTheCalculator()
        calc.終了XToolStripMenuItem.PerformClick()
        ' Exit hides the calculator.
        Assert.False(calc.Visible)
    End Sub

End Class
