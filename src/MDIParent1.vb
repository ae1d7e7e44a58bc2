Imports System.Text
Imports System.Math
Imports System.Runtime.InteropServices
Imports System.CodeDom.Compiler
Imports System.IO
Imports System.Security.Cryptography
''' <summary>
''' Builds an MDI container form that arranges child windows, opens three toolbar child forms,
''' evaluates typed arithmetic and enforces a registration or 30-day trial gate. On load it reads
''' the serial number of drive C: through the COM FileSystemObject, hashes it with MD5 and compares
''' the hash with key "a" of section "a" in sn.ini beside the executable. A match sets reg;
''' otherwise a first-run date stored under "dt" counts down the trial and closes the form once it
''' runs out. Button1 writes an entered code to sn.ini only when it equals that same hash. The
''' calculator text box feeds Calculate, which compiles the expression into an in-memory assembly
''' and invokes it.
''' </summary>
Public Class MDIParent1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Numbers generic child windows and is only ever incremented, so closing windows does not
    ''' reuse numbers: the third window created is titled with 3 even if the first two were closed.
    ''' </summary>
    Private m_ChildFormNumber As Integer


#Region " Windows 窗体设计器生成的代码 "


    ''' <summary>
    ''' The ANSI profile call fills a caller-allocated string buffer up to nSize characters and ends
    ''' the value with a null character, which GetINI relies on.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

#End Region
    Private Sub ShowNewForm(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '创建新窗口的新实例
        Dim ChildForm As New System.Windows.Forms.Form
        '将本窗体指定为 MDI 子窗体的父窗体
        ChildForm.MdiParent = Me
        m_ChildFormNumber += 1
        ChildForm.Text = "窗口 " & m_ChildFormNumber
        ChildForm.Show()
    End Sub

    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        If (OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            Dim FileName As String = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "文本文件(*.txt)|*.txt|所有文件(*.*)|*.*"
        If (SaveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            Dim FileName As String = SaveFileDialog.FileName

        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 关闭所有子窗体
        Dim ChildForm As Form
        ' MdiChildren returns an array copy, so closing each child inside the loop does not
        ' disturb the enumeration.
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' ASCII encoding turns any non-ASCII character into '?' before hashing. Code 16 takes the
    ''' eight middle bytes 4 to 11 of the 16-byte digest, while 32 and any other value take all 16.
    ''' Hex adds no leading zero, so a byte of 10 contributes just "a"; the stored key in sn.ini is
    ''' compared against exactly this form.
    ''' </summary>
    Public Shared Function MD5(ByVal strSource As String, ByVal Code As Short) As String
        Dim Bytes() As Byte, i As Integer
        Bytes = New ASCIIEncoding().GetBytes(strSource)
        Bytes = CType(CryptoConfig.CreateFromName("MD5"), System.Security.Cryptography.HashAlgorithm).ComputeHash(Bytes)
        Select Case Code
            Case 16
                For i = 4 To 11
                    MD5 = MD5 & Hex(Bytes(i)).ToLower
                Next
            Case 32
                For i = 0 To 15
                    MD5 = MD5 & Hex(Bytes(i)).ToLower
                Next
            Case Else
                For i = 0 To Bytes.Length - 1
                    MD5 = MD5 & Hex(Bytes(i)).ToLower
                Next
        End Select
    End Function

    Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As String
        Dim RtStr As String
        ' RtStr starts as Nothing, so LSet pads it to 256 spaces, giving the API a buffer to write
        ' into.
        RtStr = LSet(RtStr, 256)
        GetPrivateProfileString(Section, AppName, lpDefault, RtStr, Len(RtStr), FileName)
        ' Keeps only the text before the first null character the API wrote.
        GetINI = Strings.Left(RtStr, InStr(RtStr, vbNullChar) - 1)
    End Function

    Function WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As Long
        WriteINI = WritePrivateProfileString(Section, AppName, lpDefault, FileName)
    End Function

    ''' <summary>
    ''' Holds the drive serial number as a late-bound value, reused for the hash and for the machine
    ''' code label.
    ''' </summary>
    Dim tmp
    Private reg As Boolean
    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        reg = False
        tmp = ShowDriveInfo()
        Dim td As String = Application.StartupPath.ToString & "\sn.ini"
        ' The Integer serial is converted to its decimal text before hashing, so the same number
        ' always yields the same key.
        Dim tst As Object = MD5(tmp, 32)
        If tst = GetINI("a", "a", "", td) Then
            reg = True
        End If

        ' On the first run the date is written in the current culture's short format; CDate below
        ' parses it back with the same culture.
        If GetINI("a", "dt", "", td) = "" Then WriteINI("a", "dt", Today, td)
        Dim Dte As Object = DateDiff(DateInterval.Day, CDate(GetINI("a", "dt", "", td)), Today)
        ' If the first run was 10 days ago, Dte is 10 and the message shows 20 days left; at 30 or
        ' more days the form closes. A registered copy skips both branches.
        If reg = False And 30 - Dte > 0 Then MsgBox("您可以使用本软件" & (30 - Dte) & "天") Else If reg = False And 30 - Dte <= 0 Then MsgBox("试用期已过，请重新安装程序。") : Me.Close()
        ' Once registered, the button that toggles the registration panel is no longer offered.
        If reg Then ToolStripButton7.Visible = False


        mccd.Text = "机器码：" & tmp
    End Sub
    ''' <summary>
    ''' The whole expression becomes one VB Return statement, so VB rules apply: "2^3" yields 8, "7
    ''' Mod 3" yields 1 and "1&lt;2" yields True. An empty expression passes the pattern but fails
    ''' to compile, giving the error text.
    ''' </summary>
    Function Calculate(ByVal expression As String)
        Dim clsName As String = "clsF"
        Dim funName As String = "funCal"
        ' Only numbers and operators go into the source, so nothing but arithmetic is compiled and run.
        If Not RegularExpressions.Regex.IsMatch(expression, "^([0-9. ()+\-*/\\^=<>]|Mod)*$", RegularExpressions.RegexOptions.IgnoreCase) Then Return "出错了"
        Dim sbStr As New Text.StringBuilder
        sbStr.Append("public   class   " & clsName & vbCrLf)
        sbStr.Append("         public  function " & funName & "() as object" & vbCrLf)
        sbStr.Append("                 return   " & expression & vbCrLf)
        ' 调用函数  function的返回值是Function funName()的值
        sbStr.Append("         end function" & vbCrLf)
        sbStr.Append("end class")
        Dim pc As VBCodeProvider = New VBCodeProvider
        Dim cp As CompilerParameters = New CompilerParameters
        cp.GenerateExecutable = False
        cp.GenerateInMemory = True
        ' Any compile error, such as unbalanced parentheses, returns the error text instead of
        ' throwing.
        Dim cr As CompilerResults = pc.CompileAssemblyFromSource(cp, sbStr.ToString)
        If cr.Errors.HasErrors Then Return "出错了"
        Dim ass As Reflection.Assembly = cr.CompiledAssembly
        ' The generated class has no namespace, so its bare name is enough to create an instance.
        Dim obj = ass.CreateInstance(clsName)
        Dim typ As Type = obj.GetType
        Dim method As Reflection.MethodInfo = typ.GetMethod(funName)
        ' funCal takes no parameters, hence Nothing for the argument array; the result is returned
        ' as an Object.
        Dim res = method.Invoke(obj, Nothing)
        GC.Collect()
        Return res
    End Function
    Private Sub cacbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cacbox.Click
        cacbox.SelectAll()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' The result is appended after " = ". Pressing again sends the whole text to Calculate, so
        ' "1+1 = 2" is read as a comparison and the box becomes "1+1 = 2 = True".
        Me.cacbox.Text &= " = " & Calculate(cacbox.Text)
        Me.cacbox.Focus()
        cacbox.SelectAll()
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Uses the project's default form instances, so repeated clicks reuse the same window
        ' rather than creating new ones.
        Form1.Show()
        Form1.MdiParent = Me

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Form2.Show()
        Form2.MdiParent = Me

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Form3.Show()
        Form3.MdiParent = Me
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Shows the current date and time as text on every timer tick.
        ToolStripStatusLabel.Text = Now
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Process.Start("http://calc-site.example/")
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Shows or hides orz on each click; this is the registration entry area hidden for
        ' registered copies.
        If orz.Visible = False Then
            orz.Visible = True
        Else
            orz.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim tt As Object = ShowDriveInfo()
        Dim td As Object = MD5(tt, 32)

        Dim tl As String = Application.StartupPath.ToString & "\sn.ini"
        ' The accepted code is the 32-digit MD5 text of this machine's drive serial; saving it
        ' under key "a" makes the next load set reg.
        If asd.Text = td Then WriteINI("a", "a", td, tl) : MsgBox("成功") Else MsgBox("密码错误。请重试。")

    End Sub
    ''' <summary>
    ''' Uses late binding on the COM FileSystemObject, so this relies on Option Strict being off.
    ''' The serial number of C: is converted to Integer on return and serves as the machine code.
    ''' </summary>
    Public Function ShowDriveInfo() As Integer
        Dim sDriveType, sMessage As String
        Dim objFSO, objDrive
        Dim sPath As String
        objFSO = CreateObject("Scripting.FileSystemObject")
        sPath = "c:\"
        objDrive = objFSO.GetDrive(objFSO.GetDriveName(objFSO.GetAbsolutePathName(sPath)))
        Select Case objDrive.DriveType
            Case 0 : sDriveType = "Unknown"
            Case 1 : sDriveType = "Removable"
            Case 2 : sDriveType = "Fixed"
            Case 3 : sDriveType = "Network"
            Case 4 : sDriveType = "CD-ROM"
            Case 5 : sDriveType = "RAM Disk"
        End Select


        Return objDrive.SerialNumber
    End Function
End Class
