''' <summary>
''' About window, opened from Form1's menu. It shows the product name and version that the build
''' file sets, and OK closes it.
''' </summary>
Public Class 一発ソフトについて

    Private Sub 一発ソフトについて_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.製品名.Text = My.Application.Info.ProductName
        Me.バージョン.Text = "バージョン " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
