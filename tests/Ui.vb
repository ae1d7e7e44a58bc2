Imports System.IO
Imports System.Reflection
Imports 多功能计算器_2._0

' Helpers for driving the program's forms: message boxes are modal, so a timer answers each one
' and keeps its text.
Module Ui
    Public ReadOnly IniPath As String = Path.Combine(Application.StartupPath, "sn.ini")

    Function Messages(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Using answer As New Timer With {.Interval = 50}
            AddHandler answer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        seen.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            answer.Start()
            action()
        End Using
        Return seen
    End Function

    ' Starts the main window as the program does, on a trial begun the given number of days ago
    ' (Nothing: no sn.ini yet), and returns it with the messages its start showed.
    Function Start(ByVal daysAgo As Integer?, ByRef shown As List(Of String)) As MDIParent1
        File.Delete(IniPath)
        If daysAgo.HasValue Then File.WriteAllText(IniPath, "[a]" & vbLf & "dt=" & CStr(Today.AddDays(-daysAgo.Value)) & vbLf)
        Dim main As New MDIParent1
        AddHandler main.Disposed, Sub() File.Delete(IniPath)
        shown = Messages(Sub() main.Show())
        Return main
    End Function

    ' Lets the program's timers run until the condition holds, five seconds at most.
    Sub WaitUntil(ByVal condition As Func(Of Boolean))
        Dim waited = Stopwatch.StartNew()
        While Not condition() AndAlso waited.Elapsed.TotalSeconds < 5
            Application.DoEvents()
        End While
    End Sub

    ' Clicks a link as a user would, through the LinkClicked event of its label.
    Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub
End Module

' Tests of a child window, opened from the main window's toolbar as a user opens it.
Public MustInherit Class ChildWindowTest(Of T As Form)
    Implements IDisposable
    Private ReadOnly main As MDIParent1 = Start(Nothing, Nothing)
    Protected ReadOnly form As T

    Protected Sub New(ByVal pick As Func(Of MDIParent1, ToolStripButton))
        pick(main).PerformClick()
        form = main.MdiChildren.OfType(Of T)().Single()
    End Sub

    ' Clicks the button and returns the result, or the message shown in its place.
    Protected Function Shown(ByVal button As Button, ByVal result As TextBox) As String
        Dim messages = Ui.Messages(Sub() button.PerformClick())
        Return If(messages.Any(), messages.Single(), result.Text)
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub
End Class
