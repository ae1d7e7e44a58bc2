Public Class Form1
    Public target As Object
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Case numbers follow the k4 item order 季,年,日,月,周, which differs from w4. With nothing
        ' selected, no case runs. Monday only affects weeks.
        Select Case k4.SelectedIndex
            Case 0
                k3.Text = DateDiff(DateInterval.Quarter, k1.Value, k2.Value, FirstDayOfWeek.Monday)
            Case 1
                k3.Text = DateDiff(DateInterval.Year, k1.Value, k2.Value, FirstDayOfWeek.Monday)
            Case 2
                k3.Text = DateDiff(DateInterval.Day, k1.Value.Date, k2.Value.Date, FirstDayOfWeek.Monday)
            Case 3
                k3.Text = DateDiff(DateInterval.Month, k1.Value, k2.Value, FirstDayOfWeek.Monday)
            Case 4
                k3.Text = DateDiff(DateInterval.WeekOfYear, k1.Value.Date, k2.Value.Date, FirstDayOfWeek.Monday)
        End Select
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Subtracting reuses the add cases with the count negated. The cases follow the w4 item
        ' order 年,季,月,日,周. Empty or non-numeric text shows 出错了.
        On Error GoTo diao
        If w2.SelectedIndex = 0 Then
            Select Case w4.SelectedIndex
                Case 0
                    w5.Value = DateAdd(DateInterval.Year, CInt(w3.Text), w1.Value)
                Case 1
                    w5.Value = DateAdd(DateInterval.Quarter, CInt(w3.Text), w1.Value)
                Case 2
                    w5.Value = DateAdd(DateInterval.Month, CInt(w3.Text), w1.Value)
                Case 3
                    w5.Value = DateAdd(DateInterval.Day, CInt(w3.Text), w1.Value)
                Case 4
                    w5.Value = DateAdd(DateInterval.WeekOfYear, CInt(w3.Text), w1.Value)
            End Select
        ElseIf w2.SelectedIndex = 1 Then
            Select Case w4.SelectedIndex
                Case 0
                    w5.Value = DateAdd(DateInterval.Year, CInt(w3.Text) * -1, w1.Value)
                Case 1
                    w5.Value = DateAdd(DateInterval.Quarter, CInt(w3.Text) * -1, w1.Value)
                Case 2
                    w5.Value = DateAdd(DateInterval.Month, CInt(w3.Text) * -1, w1.Value)
                Case 3
                    w5.Value = DateAdd(DateInterval.Day, CInt(w3.Text) * -1, w1.Value)
                Case 4
                    w5.Value = DateAdd(DateInterval.WeekOfYear, CInt(w3.Text) * -1, w1.Value)
            End Select
        End If
        Exit Sub
diao:
        MsgBox("出错了")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        target = s1.Value
        ' target must be set before the timer starts, because every tick reads it as a Date.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim current As Object = Now
        ' Each part is target minus now, because DateDiff runs from target to now and is then
        ' negated. Mod keeps only the remainder per unit, so 90061 seconds ahead shows 1天1时1分1秒.
        ' Once the target has passed, the parts turn negative.
        s2.Text = DateDiff(DateInterval.Day, target, current) * -1 & "天" & DateDiff(DateInterval.Hour, target, current) * -1 Mod 24 & "时" & DateDiff(DateInterval.Minute, target, current) * -1 Mod 60 & "分" & DateDiff(DateInterval.Second, target, current) * -1 Mod 60 & "秒"
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Shell("iexplore.exe http://calc.example/", AppWinStyle.NormalFocus)
    End Sub

End Class
