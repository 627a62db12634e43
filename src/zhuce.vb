''' <summary>
''' Runs a trial and registration form. On load it shows a machine code built from the C: drive
''' serial number and records the first-run date in the current user's registry. It then counts down
''' a 20-day trial. When no days remain, it shows Form1 and starts Timer1, which hides Form1 again
''' later. Button2 accepts a code only if it matches the one zhucexinxi derives from the same serial
''' number.
''' </summary>
Public Class zhuce
    ''' <summary>
    ''' Counts Timer1 ticks for the life of this form and is never reset.
    ''' </summary>
    Private tickCount As Integer

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Opens the order page in the default browser, passing the machine code from TextBox1 as a
        ' query value.
        System.Diagnostics.Process.Start(" http://shareware.skycn.com/orderform.php?purtype=unreg&soft_id=33341&usermcode_GET=" & TextBox1.Text)
    End Sub

    Private Sub zhuce_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim zhuceinfo As New zhucexinxi
        TextBox1.Text = zhuceinfo.jiqima
        '1.计算软件至今总共使用的天数
        Dim d As Integer
        Dim year As Integer
        Dim month As Integer
        Dim day As Integer
        Dim date1 = Today
        year = date1.Year
        month = date1.Month
        day = date1.Day
        ' The year value marks a first run, so the date is written only when it is missing and
        ' later loads keep the original start date.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\ComputerTestKey\Shellas", "{0-00-000-0000}", Nothing) Is Nothing Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\ComputerTestKey\Shellas", "{0-00-000-0000}", year)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\ComputerTestKey\Shellas", "{1-11-111-1111}", month)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\ComputerTestKey\Shellas", "{2-22-222-2222}", day)
        End If
        Dim yearregi, monthregi, dayregi As String
        yearregi = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\ComputerTestKey\Shellas", "{0-00-000-0000}", Nothing)
        monthregi = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\ComputerTestKey\Shellas", "{1-11-111-1111}", Nothing)
        dayregi = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\ComputerTestKey\Shellas", "{2-22-222-2222}", Nothing)
        ' Days are counted only within one month, across one month boundary, or from December into
        ' January; any other gap gives 21, which ends the trial. Example: stored month 3 day 28
        ' and today month 4 day 5 gives d = 31 - 28 + 5 = 8.
        If yearregi = year Then
            If monthregi = month Then
                d = day - dayregi
            ElseIf monthregi = month - 1 Then
                d = Date.DaysInMonth(yearregi, monthregi) - dayregi + day
            Else
                d = 21
            End If
        ElseIf yearregi = year - 1 And monthregi = 12 And month = 1 Then
            d = Date.DaysInMonth(yearregi, monthregi) - dayregi + day
        Else
            d = 21
        End If
        ' A negative d (clock moved back) or d of 20 or more shows 0 days.
        If d < 20 And d >= 0 Then
            timeLabel2.Text = 20 - d
        Else
            timeLabel2.Text = 0
            Form1.Show()
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        tickCount = tickCount + 1
        ' On the sixth tick, Form1 is hidden and the timer stops.
        If tickCount > 5 Then
            Form1.Hide()
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim zhuceinfo As New TXT转MP3转换器_TXT_to_MP3_.zhucexinxi
        If TextBox2.Text = zhuceinfo.zhucema Then
            ' Stores the hash of the accepted code under a pass subkey.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\ComputerTestKey\Shellas\pass", "passID", TextBox2.Text.GetHashCode)
            MsgBox("恭喜您注册成功")
            Form1.Show()
            Me.Hide()
        Else
            MsgBox("注册码错误")
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Any clipboard error is swallowed, so the copy fails silently.
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(TextBox1.Text)

        Catch ex As Exception
        End Try
    End Sub
End Class
''' <summary>
''' Reads the volume serial of drive C: through the Scripting FileSystemObject; jiqima returns it in
''' hex with a suffix, and zhucema hashes a longer suffixed string.
''' </summary>
Public Class zhucexinxi
    Function jiqima() As String
        Dim cpath As String
        Dim dx As Scripting.Drive
        Dim fs As Scripting.FileSystemObject = New Scripting.FileSystemObject
        cpath = "C:"
        dx = fs.GetDrive(cpath)
        Return Hex(dx.SerialNumber) & "TXT"
    End Function
    Function zhucema() As String
        Dim cpath As String
        Dim dx As Scripting.Drive
        Dim fs As Scripting.FileSystemObject = New Scripting.FileSystemObject
        cpath = "C:"
        dx = fs.GetDrive(cpath)
        Dim str As String
        str = Hex(dx.SerialNumber) & "TXTtianao"
        ' A negative hash comes out as eight hex digits.
        Return Hex(str.GetHashCode)
    End Function
End Class
