''' <summary>
''' Draws seven different whole numbers from 1 to 36 and shows them smallest first, and adds two
''' menu commands, one that opens a Dialog1 window and one that closes this form. On a button click,
''' all seven values are drawn at once, and any later value that matches an earlier one is drawn
''' again. An exchange sort then puts them in ascending order. The matching and sorting block
''' repeats through the Recheck label until every value differs, and only then are the labels
''' written.
''' </summary>
Public Class Form

    ''' <summary>
    ''' Everything lives in local variables, so each click starts a fresh draw and nothing from an
    ''' earlier click affects the result.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The generator is created inside the handler, so it is used only for this one draw.
        Dim rnd As New Random()      'インスタンスを生成　
        Dim ran As Integer = 0
        Dim ran2 As Integer = 0
        Dim ran3 As Integer = 0
        Dim ran4 As Integer = 0
        Dim ran5 As Integer = 0
        Dim ran6 As Integer = 0
        Dim ran7 As Integer = 0
        Dim tmp As Integer = 0

        ' Each of the seven draws is independent, so repeats among them are expected and are
        ' handled by the checks below.
        ran = rnd.Next(1, 37)        '1から36の間の整数値
        ran2 = rnd.Next(1, 37)        '1から36の間の整数値
        ran3 = rnd.Next(1, 37)        '1から36の間の整数値
        ran4 = rnd.Next(1, 37)        '1から36の間の整数値
        ran5 = rnd.Next(1, 37)        '1から36の間の整数値
        ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        ran7 = rnd.Next(1, 37)        '1から36の間の整数値

        ' The 21 pairs are each compared once, and only the later variable of a matching pair is
        ' redrawn. A redraw is not compared again with pairs already passed. For example, if ran
        ' is 5 and ran2 and ran3 are both 7, ran3 may be redrawn as 5 at the ran2 check after the
        ' ran-ran3 check is already done.
        If ran = ran2 Then
            ran2 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran = ran3 Then
            ran3 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran = ran4 Then
            ran4 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran = ran5 Then
            ran5 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran = ran6 Then
            ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran2 = ran3 Then
            ran3 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran2 = ran4 Then
            ran4 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran2 = ran5 Then
            ran5 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran2 = ran6 Then
            ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran2 = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran3 = ran4 Then
            ran4 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran3 = ran5 Then
            ran5 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran3 = ran6 Then
            ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran3 = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran4 = ran5 Then
            ran5 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran4 = ran6 Then
            ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran4 = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran5 = ran6 Then
            ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran5 = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran6 = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        ' Each variable in turn is compared with every later one and swapped when it is larger, so
        ' each block leaves the smallest remaining value in its slot. For example, 30, 4, 17
        ' becomes 4, 30, 17 after the first swap and 4, 17, 30 after the ran2-ran3 swap.
        If ran > ran2 Then
            ' tmp holds the larger value while the two variables trade places.
            tmp = ran
            ran = ran2
            ran2 = tmp
        End If
        If ran > ran3 Then
            tmp = ran
            ran = ran3
            ran3 = tmp
        End If
        If ran > ran4 Then
            tmp = ran
            ran = ran4
            ran4 = tmp
        End If
        If ran > ran5 Then
            tmp = ran
            ran = ran5
            ran5 = tmp
        End If
        If ran > ran6 Then
            tmp = ran
            ran = ran6
            ran6 = tmp
        End If
        If ran > ran7 Then
            tmp = ran
            ran = ran7
            ran7 = tmp
        End If

        ' ran already holds the minimum, so this block only needs to compare ran2 with the five
        ' variables after it to place the second smallest.
        If ran2 > ran3 Then
            tmp = ran2
            ran2 = ran3
            ran3 = tmp
        End If
        If ran2 > ran4 Then
            tmp = ran2
            ran2 = ran4
            ran4 = tmp
        End If
        If ran2 > ran5 Then
            tmp = ran2
            ran2 = ran5
            ran5 = tmp
        End If
        If ran2 > ran6 Then
            tmp = ran2
            ran2 = ran6
            ran6 = tmp
        End If
        If ran2 > ran7 Then
            tmp = ran2
            ran2 = ran7
            ran7 = tmp
        End If

        ' This block and the two after it repeat the same pattern for the third through sixth
        ' slots, with one fewer comparison each time.
        If ran3 > ran4 Then
            tmp = ran3
            ran3 = ran4
            ran4 = tmp
        End If
        If ran3 > ran5 Then
            tmp = ran3
            ran3 = ran5
            ran5 = tmp
        End If
        If ran3 > ran6 Then
            tmp = ran3
            ran3 = ran6
            ran6 = tmp
        End If
        If ran3 > ran7 Then
            tmp = ran3
            ran3 = ran7
            ran7 = tmp
        End If

        If ran4 > ran5 Then
            tmp = ran4
            ran4 = ran5
            ran5 = tmp
        End If
        If ran4 > ran6 Then
            tmp = ran4
            ran4 = ran6
            ran6 = tmp
        End If
        If ran4 > ran7 Then
            tmp = ran4
            ran4 = ran7
            ran7 = tmp
        End If

        If ran5 > ran6 Then
            tmp = ran5
            ran5 = ran6
            ran6 = tmp
        End If
        If ran5 > ran7 Then
            tmp = ran5
            ran5 = ran7
            ran7 = tmp
        End If

        ' After this last comparison all seven values are in non-decreasing order, and that order
        ' is what the final neighbour test depends on.
        If ran6 > ran7 Then
            tmp = ran6
            ran6 = ran7
            ran7 = tmp
        End If

' The loop comes back here after a sort. Any equal values are now adjacent, so each later copy
' gets redrawn.
Recheck:
        ' A redrawn value can be any number from 1 to 36, so it may be smaller than the ones
        ' before it or may repeat another value. The sort that follows puts it back in place.
        If ran = ran2 Then
            ran2 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran = ran3 Then
            ran3 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran = ran4 Then
            ran4 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran = ran5 Then
            ran5 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran = ran6 Then
            ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran2 = ran3 Then
            ran3 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran2 = ran4 Then
            ran4 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran2 = ran5 Then
            ran5 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran2 = ran6 Then
            ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran2 = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran3 = ran4 Then
            ran4 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran3 = ran5 Then
            ran5 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran3 = ran6 Then
            ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran3 = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran4 = ran5 Then
            ran5 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran4 = ran6 Then
            ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran4 = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran5 = ran6 Then
            ran6 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran5 = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        If ran6 = ran7 Then
            ran7 = rnd.Next(1, 37)        '1から36の間の整数値
        End If
        ' This sort is needed again because redraws break the ascending order, and the neighbour
        ' test below only finds repeats when equal values sit next to each other.
        If ran > ran2 Then
            tmp = ran
            ran = ran2
            ran2 = tmp
        End If
        If ran > ran3 Then
            tmp = ran
            ran = ran3
            ran3 = tmp
        End If
        If ran > ran4 Then
            tmp = ran
            ran = ran4
            ran4 = tmp
        End If
        If ran > ran5 Then
            tmp = ran
            ran = ran5
            ran5 = tmp
        End If
        If ran > ran6 Then
            tmp = ran
            ran = ran6
            ran6 = tmp
        End If
        If ran > ran7 Then
            tmp = ran
            ran = ran7
            ran7 = tmp
        End If

        If ran2 > ran3 Then
            tmp = ran2
            ran2 = ran3
            ran3 = tmp
        End If
        If ran2 > ran4 Then
            tmp = ran2
            ran2 = ran4
            ran4 = tmp
        End If
        If ran2 > ran5 Then
            tmp = ran2
            ran2 = ran5
            ran5 = tmp
        End If
        If ran2 > ran6 Then
            tmp = ran2
            ran2 = ran6
            ran6 = tmp
        End If
        If ran2 > ran7 Then
            tmp = ran2
            ran2 = ran7
            ran7 = tmp
        End If

        If ran3 > ran4 Then
            tmp = ran3
            ran3 = ran4
            ran4 = tmp
        End If
        If ran3 > ran5 Then
            tmp = ran3
            ran3 = ran5
            ran5 = tmp
        End If
        If ran3 > ran6 Then
            tmp = ran3
            ran3 = ran6
            ran6 = tmp
        End If
        If ran3 > ran7 Then
            tmp = ran3
            ran3 = ran7
            ran7 = tmp
        End If

        If ran4 > ran5 Then
            tmp = ran4
            ran4 = ran5
            ran5 = tmp
        End If
        If ran4 > ran6 Then
            tmp = ran4
            ran4 = ran6
            ran6 = tmp
        End If
        If ran4 > ran7 Then
            tmp = ran4
            ran4 = ran7
            ran7 = tmp
        End If

        If ran5 > ran6 Then
            tmp = ran5
            ran5 = ran6
            ran6 = tmp
        End If
        If ran5 > ran7 Then
            tmp = ran5
            ran5 = ran7
            ran7 = tmp
        End If

        If ran6 > ran7 Then
            tmp = ran6
            ran6 = ran7
            ran7 = tmp
        End If
        ' A redraw can equal a number that was already checked. Equal numbers sit side by side
        ' once sorted, so the checks and the sort run again until no two neighbours are equal.
        If ran = ran2 Or ran2 = ran3 Or ran3 = ran4 Or ran4 = ran5 Or ran5 = ran6 Or ran6 = ran7 Then
            GoTo Recheck
        End If

        ' The labels get the values smallest to largest, and the seventh value goes to Label8.
        ' Each Integer becomes the label's text through Visual Basic's implicit conversion to
        ' String.
        Label1.Text = ran   '値をラベルに表示
        label2.Text = ran2   '値をラベルに表示
        Label3.Text = ran3   '値をラベルに表示
        Label4.Text = ran4   '値をラベルに表示
        Label5.Text = ran5   '値をラベルに表示
        Label6.Text = ran6   '値をラベルに表示
        Label8.Text = ran7   '値をラベルに表示

        Dim dt As DateTime = DateTime.Now

        Dim str As String = (dt.Ticks - 92514960000L).ToString
    End Sub

    ''' <summary>
    ''' Each click creates a new Dialog1 instance and shows it with Show, which does not wait for it
    ''' to close, so repeated clicks open separate windows.
    ''' </summary>
    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        Dim frm As New Dialog1      '他のフォームをインスタンス化
        frm.Show()                  'フォームの表示
    End Sub

    ''' <summary>
    ''' Closing through the menu follows the same path as the window's close button, so the form's
    ''' closing events still run.
    ''' </summary>
    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
