''' <summary>
''' Tests the loto7 main form and its about box by clicking controls with PerformClick and then
''' checking labels, disposal state and Application.OpenForms. Each test makes its own form, and
''' forms left open are closed so later tests start clean. The startup test calls the non-public
''' members of MyApplication by reflection instead of running the application.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub StartShowsSevenDifferentAscendingNumbersFrom1To36OnEveryClick()
        Using frm As New Global.loto7.Form
            frm.Show()
            Dim labels() As Label = {frm.Label1, frm.label2, frm.Label3, frm.Label4, frm.Label5, frm.Label6, frm.Label8}
            ' Many clicks make it likely that a duplicate or out-of-order draw would show up at
            ' least once.
            For click As Integer = 1 To 5000
                frm.Button1.PerformClick()
                Dim previous As Integer = 1
                For Each lbl As Label In labels
                    Dim n As Integer = Integer.Parse(lbl.Text)
                    Assert.InRange(n, previous, 36)
                    ' Raising the lower bound to n + 1 requires strictly rising values, so 5
                    ' followed by 5 fails.
                    previous = n + 1
                Next
                Assert.Equal("", frm.Label7.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitMenuClosesTheForm()
        Dim frm As New Global.loto7.Form
        frm.Show()
        ' Exit disposes the form, so no Using block is needed.
        frm.終了ToolStripMenuItem.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub VersionMenuOpensAnAboutBoxEachClickAndOkClosesIt()
        Using frm As New Global.loto7.Form
            frm.Show()
            frm.バージョン情報ToolStripMenuItem.PerformClick()
            frm.バージョン情報ToolStripMenuItem.PerformClick()
            ' Two open dialogs after two clicks show that the menu opens them without blocking.
            Dim boxes = Application.OpenForms.OfType(Of Global.loto7.Dialog1)().ToList()
            Assert.Equal(2, boxes.Count)
            Dim info = Global.loto7.My.Application.Info
            Assert.Contains(info.Title, boxes(0).Label1.Text)
            Assert.Contains(info.Version.ToString, boxes(0).Label1.Text)
            Assert.Equal("バージョン情報", boxes(0).Text)
            boxes(0).OK_Button.PerformClick()
            Assert.True(boxes(0).IsDisposed)
            Assert.Single(Application.OpenForms.OfType(Of Global.loto7.Dialog1)())
            boxes(1).Close()
        End Using
    End Sub

    <Fact>
    Public Sub ApplicationStartsTheMainForm()
        Dim app As New Global.loto7.My.MyApplication
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        ' OnCreateMainForm must run before MainForm is set.
        GetType(Global.loto7.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As Form = GetType(Global.loto7.My.MyApplication).GetProperty("MainForm", flags).GetValue(app)
        Assert.IsType(Of Global.loto7.Form)(main)
        Assert.Equal("ロト７予想", main.Text)
    End Sub
End Class
