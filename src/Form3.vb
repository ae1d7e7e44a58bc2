Public Class Form3

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim w As Object
        Dim q As Object
        Dim z As Object
        Dim d As Object
        Dim m As Object
        Dim f As Object
        ' CInt throws on empty or non-numeric text, so every box needs a whole number.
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
        ' Seconds are carried before minutes so their overflow can reach degrees; 59′70″ becomes
        ' 1°0′10″.
        q = q + z \ 60
        ' Integer division and Mod truncate toward zero, so a negative part keeps its sign rather
        ' than borrowing.
        z = z Mod 60
        w = w + q \ 60
        q = q Mod 60
        s7.Text = w & "°" & q & "′" & z & "″"

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim d As Object
        Dim m As Object
        Dim s As Object
        Dim k As Object
        d = CInt(x1.Text)
        m = CInt(x2.Text)
        s = CInt(x3.Text)
        k = CInt(x4.Text)
        If x6.Checked = True Then
            ' Division multiplies by the reciprocal; k becomes a Double, so fractional degrees or
            ' minutes are not carried down.
            k = 1 / k
        End If
        d = d * k
        m = m * k
        s = s * k
        m = m + s \ 60
        s = s Mod 60
        d = d + m \ 60
        m = m Mod 60
        x7.Text = d & "°" & m & "′" & s & "″"
    End Sub



    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim cmd As String = "iexplore.exe http://calc.example/"
        Shell(cmd, AppWinStyle.NormalFocus, False, -1)
    End Sub
End Class
