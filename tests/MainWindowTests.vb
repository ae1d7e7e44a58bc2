Imports System.IO
Imports 多功能计算器_2._0

Public Class MainWindowTests

    <Fact>
    Sub FirstStartRecordsTodayAndTellsThirtyDays()
        Dim shown As List(Of String) = Nothing
        ' Nothing means no sn.ini exists, so this is the first start.
        Using main = Start(Nothing, shown)
            Assert.Equal({"您可以使用本软件30天"}, shown)
            ' The first start writes the trial's start date as a dt= line in sn.ini.
            Assert.Contains("dt=" & CStr(Today), File.ReadAllLines(IniPath))
            ' The label shows the value ShowDriveInfo returns, after its prefix.
            Assert.Equal("机器码：" & main.ShowDriveInfo(), main.mccd.Text)
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Sub StartThirtyDaysOnTellsTrialOverAndCloses()
        Dim shown As List(Of String) = Nothing
        ' A trial begun 30 days ago has no days left, so the message is shown and the window is
        ' not left visible.
        Using main = Start(30, shown)
            Assert.Equal({"试用期已过，请重新安装程序。"}, shown)
            Assert.False(main.Visible)
        End Using
    End Sub

    <Fact>
    Sub ClockShowsTheTimeInTheStatusBar()
        Using main = Start(Nothing, Nothing)
            ' The label reads 状态 until the first tick, after which it should hold a parseable time
            ' from the last few seconds.
            WaitUntil(Function() main.ToolStripStatusLabel.Text <> "状态")
            Assert.InRange(CDate(main.ToolStripStatusLabel.Text), Now.AddSeconds(-5), Now)
        End Using
    End Sub

    <Fact>
    Sub RegistrationPanelTogglesAndRefusesAWrongCode()
        Dim shown As List(Of String) = Nothing
        Using main = Start(29, shown)
            ' Begun 29 days ago, a 30-day trial has 1 day left.
            Assert.Equal({"您可以使用本软件1天"}, shown)
            main.ToolStripButton7.PerformClick()
            Assert.True(main.orz.Visible)
            main.asd.Text = "wrong"
            Assert.Equal({"密码错误。请重试。"}, Messages(Sub() main.Button1.PerformClick()))
            ' A refused code must not write any a= line to sn.ini.
            Assert.DoesNotContain(File.ReadAllLines(IniPath), Function(l) l.StartsWith("a="))
            main.ToolStripButton7.PerformClick()
            Assert.False(main.orz.Visible)
        End Using
    End Sub
End Class

Public Class ToolbarTests

    <Fact>
    Sub CalculatorCompilesAndRunsTheExpression()
        Using main = Start(Nothing, Nothing)
            main.cacbox.Text = "1+2*3"
            main.ToolStripButton3.PerformClick()
            ' Precedence holds, so 2*3 is done first for 7, and the result is appended to the
            ' expression as " = 7".
            Assert.Equal("1+2*3 = 7", main.cacbox.Text)
        End Using
    End Sub

    <Fact>
    Sub CalculatorTellsOfAnErrorForWhatIsNoArithmetic()
        Using main = Start(Nothing, Nothing)
            ' 1+ is incomplete and Now is not arithmetic, so each gives the error text after the
            ' expression.
            For Each expression In {"1+", "Now"}
                main.cacbox.Text = expression
                main.ToolStripButton3.PerformClick()
                Assert.Equal(expression & " = 出错了", main.cacbox.Text)
            Next
        End Using
    End Sub

    <Fact>
    Sub DateCalculatorLinkStartsTheBrowserOnTheSite()
        Dim log As String = Path.GetTempFileName()
        ' Points IEXPLORE_LOG at an empty temp file and expects whatever the link starts to write
        ' the address and a line feed there.
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", log)
        Using main = Start(Nothing, Nothing)
            main.ToolStripButton1.PerformClick()
            ClickLink(main.MdiChildren.OfType(Of Form1)().Single().LinkLabel1)
            WaitUntil(Function() File.ReadAllText(log) <> "")
            Assert.Equal("http://calc.example/" & vbLf, File.ReadAllText(log))
        End Using
        ' The log is removed only after the main window is disposed.
        File.Delete(log)
    End Sub
End Class
