''' <summary>
''' Fills its labels from the assembly information on Load and closes when OK is clicked.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Everything shown comes from the assembly attributes that My.Application.Info reads.
        LabelTitle.Text = My.Application.Info.Title
        LabelVersion.Text = "バージョン " & My.Application.Info.Version.ToString()
        LabelCopyright.Text = My.Application.Info.Copyright
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
