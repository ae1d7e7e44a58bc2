''' <summary>
''' Works out areas, volumes and surfaces of flat and solid shapes, with one section per group of
''' controls. Picking an item in a section's selector list turns on only the input boxes that shape
''' needs and fills them with placeholder labels. Clicking a box selects its text, so typing
''' replaces the label. Each button reads the selector indexes, converts the box text with CDbl and
''' writes the result to an output control. Any conversion or arithmetic error goes to a message box
''' through On Error.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#Region "r1-r5"
    ''' <summary>
    ''' Index 0 needs two sides, while index 1 needs only one, so r3 is cleared and disabled. Index
    ''' -1 turns off both boxes.
    ''' </summary>
    Private Sub r1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1.SelectedIndexChanged
        Select Case r1.SelectedIndex
            Case -1
                r2.Enabled = False
                r3.Enabled = False
                r2.Text = ""
                r3.Text = ""
            Case 0
                r2.Enabled = True
                r3.Enabled = True
                r2.Text = "长"
                r3.Text = "宽"
            Case 1
                r2.Enabled = True
                r3.Enabled = False
                r2.Text = "边长"
                r3.Text = ""
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sizes may be decimal. Non-numeric text, such as a placeholder label, shows 出错了.
        On Error GoTo diao
        ' With no shape selected, r5 is left unchanged. For example, 2.5 and 4 give 10 under case
        ' 0, and side 3 gives 9 under case 1.
        Select Case r1.SelectedIndex
            Case -1
            Case 0
                r5.Text = CDbl(r3.Text) * CDbl(r2.Text)
            Case 1
                r5.Text = (CDbl(r2.Text) ^ 2)
        End Select
        Exit Sub
diao:
        MsgBox("出错了")
    End Sub

    ''' <summary>
    ''' Selecting everything on click lets the next keystroke overwrite the label that
    ''' r1_SelectedIndexChanged put in the box.
    ''' </summary>
    Private Sub r2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles r2.Click
        If r2.Enabled Then
            Me.r2.SelectAll()
        End If
    End Sub

    Private Sub r3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3.Click
        If r3.Enabled Then
            Me.r3.SelectAll()
        End If
    End Sub

    Private Sub r5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5.TextChanged

    End Sub
#End Region

    '-------------------------------------------------------------
#Region "c1-c5"
    ''' <summary>
    ''' Index 0 uses three inputs. Indexes 1 and 2 share one layout with c3 cleared and disabled.
    ''' None of the cases 0 to 2 clears an earlier result in c5.
    ''' </summary>
    Private Sub c1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c1.SelectedIndexChanged
        Select Case c1.SelectedIndex
            Case -1
                c2.Text = ""
                c3.Text = ""
                c4.Text = ""
                c5.Text = ""
                c2.Enabled = False
                c3.Enabled = False
                c4.Enabled = False
                c5.Enabled = False
            Case 0
                c2.Text = "上底"
                c3.Text = "下底"
                c4.Text = "高"
                c2.Enabled = True
                c3.Enabled = True
                c4.Enabled = True
                c5.Enabled = True
            Case 1
                c2.Text = "底"
                c3.Text = ""
                c4.Text = "高"
                c2.Enabled = True
                c3.Enabled = False
                c4.Enabled = True
                c5.Enabled = True
            Case 2
                c2.Text = "底"
                c3.Text = ""
                c4.Text = "高"
                c2.Enabled = True
                c3.Enabled = False
                c4.Enabled = True
                c5.Enabled = True
        End Select
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error GoTo diao
        ' Case 0 computes (c2+c3)*c4/2, so 3, 5 and 4 give 16. Case 1 multiplies base by height,
        ' so 6 and 4 give 24. Case 2 halves that, giving 12.
        Select Case c1.SelectedIndex
            Case -1
            Case 0
                c5.Text = ((CDbl(c2.Text) + CDbl(c3.Text)) * CDbl(c4.Text)) / 2
            Case 1
                c5.Text = CDbl(c2.Text) * CDbl(c4.Text)
            Case 2
                c5.Text = (CDbl(c2.Text) * CDbl(c4.Text)) / 2
        End Select
        Exit Sub
diao:
        MsgBox("出错了")
    End Sub

    ''' <summary>
    ''' Like r2_Click, this lets typing replace the placeholder. The same holds for c3 and c4 below.
    ''' </summary>
    Private Sub c2_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles c2.Click
        If c2.Enabled Then
            Me.c2.SelectAll()
        End If
    End Sub

    Private Sub c3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c3.Click
        If c3.Enabled Then
            Me.c3.SelectAll()
        End If
    End Sub

    Private Sub c4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c4.Click
        If c4.Enabled Then
            Me.c4.SelectAll()
        End If
    End Sub


#End Region


    '--------------------------------------------------------------
#Region "o1-o5"
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error GoTo diao
        ' pai and a start at 3 and 1. With no precision chosen, pi stays 3. With no o1 index, a
        ' stays 1 and the output is just pai.
        Dim pai As Object = 3
        Dim a As Object = 1
        Select Case o3.SelectedIndex
            Case 0
                pai = 3
            Case 1
                pai = 3.14
            Case 2
                pai = 3.1415
            Case 3
                pai = 3.1415926
            Case 4
                pai = 3.141592653
        End Select

        ' Index 0 treats o2 as a radius, and index 1 halves it as a diameter. For example,
        ' diameter 10 with pi 3.14 gives 3.14*5*5 = 78.5.
        Select Case o1.SelectedIndex
            Case 0
                a = CDbl(o2.Text)
            Case 1
                a = CDbl(o2.Text) / 2
        End Select

        ' The Object values are multiplied through late binding, and the Double result is turned
        ' into text on assignment.
        o4.Text = pai * a * a
        Exit Sub
diao:
        MsgBox("出错了")
    End Sub

    ''' <summary>
    ''' Index -1 also resets the pi precision list o3 to no selection and clears o4. Cases 0 and 1
    ''' clear o4 but keep o3's current choice.
    ''' </summary>
    Private Sub o1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles o1.SelectedIndexChanged
        Select Case o1.SelectedIndex
            Case -1
                o2.Enabled = False
                o2.Text = ""
                o3.Enabled = False
                o3.SelectedIndex = -1
                o4.Text = ""
                o4.Enabled = False
            Case 0
                o2.Enabled = True
                o2.Text = "半径"
                o3.Enabled = True
                o4.Text = ""
                o4.Enabled = True
            Case 1
                o2.Enabled = True
                o2.Text = "直径"
                o3.Enabled = True
                o4.Text = ""
                o4.Enabled = True
        End Select
    End Sub

    Private Sub o4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles o4.Click
        If o4.Enabled Then
            Me.o4.SelectAll()
        End If
    End Sub

#End Region
    '--------------------------------------------------------------
#Region "v"
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error GoTo diao
        Dim pai As Object = 3
        Dim a As Object = 1
        Dim b
        ' The height is converted before any selector is read. A non-numeric v4 therefore reaches
        ' the handler whatever shape is chosen.
        Dim h As Object = CDbl(v4.Text)
        Select Case v3.SelectedIndex
            Case 0
                pai = 3
            Case 1
                pai = 3.14
            Case 2
                pai = 3.1415
            Case 3
                pai = 3.1415926
            Case 4
                pai = 3.141592653
        End Select

        ' The radius or diameter choice works the same way as in Button3_Click.
        Select Case v1.SelectedIndex
            Case 0
                a = CDbl(v2.Text)
            Case 1
                a = CDbl(v2.Text) / 2
        End Select

        ' b scales the volume: 1 for a cylinder, 1/3 for a cone. With no shape chosen it stays 1.
        ' h is the height in v4. For example, radius 3, height 4, pi 3 and a cone give 3*3*3*4/3 = 36.
        ' s is the surface: a cone has one base and a side of slant height Sqrt(a*a+h*h), 27+45 = 72
        ' in the example.
        b = 1
        ' s starts as the cylinder surface, two bases plus the side 2*pai*a*h. With radius 3,
        ' height 4 and pi 3 that is 54 + 72 = 126. Case 1 replaces it for a cone.
        Dim s As Object = pai * a * a * 2 + 2 * pai * a * h
        Select Case v5.SelectedIndex
            Case 0
                b = 1
            Case 1
                b = 1 / 3
                s = pai * a * a + pai * a * Math.Sqrt(a * a + h * h)
        End Select

        ' Volume and surface are joined into one labelled string in v6 rather than two controls.
        v6.Text = ("体积:" & pai * a * a * h * b & " 表面积：" & s)
        Exit Sub
diao:
        MsgBox("出错了")
    End Sub
#End Region

#Region "y"

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Any failed conversion or arithmetic below jumps to diao and shows a message box instead
        ' of throwing. Exit Sub keeps the success path from falling into that handler.
        On Error GoTo diao
        ' y1 is parsed for both shapes, but y2 and y3 only when y4 is 1. So a label left in a
        ' disabled box cannot cause an error for the cube.
        Dim a As Object = CDbl(y1.Text)


        Select Case y4.SelectedIndex
            Case 1
                Dim b As Object = CDbl(y2.Text)
                Dim c As Object = CDbl(y3.Text)
                ' y5 index 0 gives volume and 1 gives surface, computed as 2ab+2ac+2bc. For
                ' example, 2, 3 and 4 give 24 and 52.
                Select Case y5.SelectedIndex
                    Case 0
                        y6.Text = a * b * c

                    Case 1
                        y6.Text = (a * b + a * b + a * c + a * c + b * c + b * c)
                End Select

            Case 0
                Select Case y5.SelectedIndex
                    Case 0
                        ' A cube of side 3 gives volume 27 and surface 6*9 = 54.
                        y6.Text = a ^ 3
                    Case 1
                        y6.Text = 6 * a ^ 2
                End Select
        End Select
        Exit Sub
diao:
        MsgBox("出错了")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Index 0 needs a single side and index 1 needs three edges. There is no case for -1, so the
    ''' boxes keep their last state.
    ''' </summary>
    Private Sub y4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y4.SelectedIndexChanged
        Select Case y4.SelectedIndex
            Case 0
                y1.Enabled = True
                y1.Text = "边长"
                y2.Enabled = False
                y2.Text = ""
                y3.Enabled = False
                y3.Text = ""
            Case 1
                y1.Enabled = True
                y1.Text = "长"
                y2.Enabled = True
                y2.Text = "宽"
                y3.Enabled = True
                y3.Text = "高"
        End Select
    End Sub
#End Region
#Region "链接"
    ''' <summary>
    ''' Shell starts a browser with a fixed address. Passing False means the click handler returns
    ''' without waiting for that process to end.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Shell("iexplore.exe http://calc.example/", AppWinStyle.NormalFocus, False)
    End Sub
#End Region
End Class
