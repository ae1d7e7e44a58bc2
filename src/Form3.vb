Public Class Form3

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim w As Object
        Dim q As Object
        Dim z As Object
        Dim d As Object
        Dim m As Object
        Dim f As Object
        ' Every box needs a whole number; empty or non-numeric text shows 出错了.
        On Error GoTo diao
        w = CInt(s1.Text)
        q = CInt(s2.Text)
        z = CInt(s3.Text)
        d = CInt(s4.Text)
        m = CInt(s5.Text)
        f = CInt(s6.Text)
        If t2.Checked = True Then
            d = -d : m = -m : f = -f
        End If
        w = w + d
        q = q + m
        z = z + f
        ' The angle is counted in seconds and carried up again, so 59′70″ becomes 1°0′10″ and a
        ' part that falls below zero borrows: 10°0′0″ less 1°0′30″ is 8°59′30″.
        z = w * 3600 + q * 60 + z
        q = z \ 60
        z = z Mod 60
        w = q \ 60
        q = q Mod 60
        s7.Text = w & "°" & q & "′" & z & "″"
        Exit Sub
diao:
        MsgBox("出错了")
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim d As Object
        Dim m As Object
        Dim s As Object
        Dim k As Object
        On Error GoTo diao
        d = CInt(x1.Text)
        m = CInt(x2.Text)
        s = CInt(x3.Text)
        k = CInt(x4.Text)
        If x6.Checked = True Then
            ' Division multiplies by the reciprocal; a divisor of 0 shows 出错了.
            k = 1 / k
        End If
        ' The angle is scaled in seconds, so a part of a degree or minute is carried down, and
        ' only whole seconds are carried up: 1°0′0″ / 2 is 0°30′0″, 0°0′119″ / 2 is 0°0′59.5″.
        s = (d * 3600 + m * 60 + s) * k
        m = Fix(s) \ 60
        s = s Mod 60
        d = m \ 60
        m = m Mod 60
        x7.Text = d & "°" & m & "′" & s & "″"
        Exit Sub
diao:
        MsgBox("出错了")
    End Sub



    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Shell("iexplore.exe http://calc.example/", AppWinStyle.NormalFocus, False, -1)
    End Sub
End Class
