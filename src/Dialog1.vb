''' <summary>
''' Shows the application title and version in Label1 when the dialog loads, and closes the dialog
''' when OK is clicked.
''' </summary>
Public Class Dialog1

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title & " バージョン " & My.Application.Info.Version.ToString   '名前とバージョンを表示
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
