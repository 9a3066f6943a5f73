''' <summary>
''' Shows the product name and version taken from the assembly information, and closes when OK is
''' clicked.
''' </summary>
Public Class VerInfoForm

    Private Sub VerInfoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'アセンブリ情報からソフト名とバージョンを表示
        ProductNameLabel.Text = My.Application.Info.ProductName
        VersionLabel.Text = "バージョン " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Me.Close()
    End Sub

End Class
