' 经 My.Forms 的默认实例驱动 Form1 与 zhuce
Public Class ZhuceTests
    ''' <summary>
    ''' Registry key holding the three first-use date values and the pass subkey whose passID value
    ''' Form1 compares on load.
    ''' </summary>
    Private Const Shellas As String = "HKEY_CURRENT_USER\ComputerTestKey\Shellas"

    Public Sub New()
        ' Deletes the whole test key so each test starts unregistered with no first-use date;
        ' False means a missing key does not throw.
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("ComputerTestKey", False)
        ' Clearing both default instances makes the next access build new forms, so no state
        ' carries over between tests.
        App.Forms.zhuce = Nothing
        App.Forms.Form1 = Nothing
    End Sub

    ''' <summary>
    ''' Stores a first-use date as three integers (year, month, day) under the same value names that
    ''' zhuce is expected to write on first start.
    ''' </summary>
    Private Shared Sub SetFirstUse(ByVal d As Date)
        Microsoft.Win32.Registry.SetValue(Shellas, "{0-00-000-0000}", d.Year)
        Microsoft.Win32.Registry.SetValue(Shellas, "{1-11-111-1111}", d.Month)
        Microsoft.Win32.Registry.SetValue(Shellas, "{2-22-222-2222}", d.Day)
    End Sub

    ''' <summary>
    ''' Processes queued window messages until the condition holds or five seconds pass; on timeout
    ''' it returns quietly and leaves the following assert to fail.
    ''' </summary>
    Private Shared Sub Pump(ByVal until As Func(Of Boolean))
        Dim stopAt = Now.AddSeconds(5)
        Do Until until() OrElse Now > stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Public Sub Start_UnregisteredOpensZhuce()
        ' Showing Form1 runs its Load handler, which finds no passID and opens zhuce.
        App.Forms.Form1.Show()
        Assert.True(App.Forms.zhuce.Visible)
    End Sub

    <Fact>
    Public Sub Trial_FirstStartStoresTodayAndShowsTwentyDays()
        App.Forms.zhuce.Show()
        Assert.Equal("20", App.Forms.zhuce.timeLabel2.Text)
        Assert.Equal(Today.Year, Microsoft.Win32.Registry.GetValue(Shellas, "{0-00-000-0000}", Nothing))
        Assert.Equal(Today.Month, Microsoft.Win32.Registry.GetValue(Shellas, "{1-11-111-1111}", Nothing))
        Assert.Equal(Today.Day, Microsoft.Win32.Registry.GetValue(Shellas, "{2-22-222-2222}", Nothing))
    End Sub

    <Fact>
    Public Sub Trial_UsedUpShowsZeroAndHidesForm1()
        ' A date one year back is far past the 20 trial days, so the remaining count is expected
        ' to be 0 and Form1 to hide.
        SetFirstUse(Today.AddYears(-1))
        Dim form1 = App.Forms.Form1
        form1.Show()
        Assert.Equal("0", App.Forms.zhuce.timeLabel2.Text)
        ' Form1 hides only after Show returns, so messages must be pumped first.
        Pump(Function() Not form1.Visible)
        Assert.False(form1.Visible)
    End Sub

    <Fact>
    Public Sub MachineCode_IsShownInTextBox1()
        App.Forms.zhuce.Show()
        Assert.Equal(New zhucexinxi().jiqima, App.Forms.zhuce.TextBox1.Text)
        Assert.Matches("^[0-9A-F]{1,8}TXT$", App.Forms.zhuce.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Copy_PutsMachineCodeOnClipboard()
        App.Forms.zhuce.Show()
        App.Forms.zhuce.Button1.PerformClick()
        Assert.Equal(App.Forms.zhuce.TextBox1.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Register_WrongOrEmptyCodeIsRefused()
        App.Forms.Form1.Show()
        For Each code In {"0TXT", ""}
            Dim dismissed = 0
            ' Button2's click is expected to block in a modal loop on exactly one other form; this
            ' timer ticks inside that loop, closes that form and counts it, so PerformClick
            ' returns.
            Dim timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms
                                           ' The loop exits right after closing a form, because
                                           ' closing changes Application.OpenForms while it is
                                           ' being enumerated.
                                           If f IsNot App.Forms.Form1 AndAlso f IsNot App.Forms.zhuce Then dismissed += 1 : f.Close() : Exit For
                                       Next
                                   End Sub
            timer.Start()
            App.Forms.zhuce.TextBox2.Text = code
            App.Forms.zhuce.Button2.PerformClick()
            ' Disposing the timer stops it, so it cannot close forms during the next code's check.
            timer.Dispose()
            Assert.Equal(1, dismissed)
            Assert.Null(Microsoft.Win32.Registry.GetValue(Shellas & "\pass", "passID", Nothing))
            Assert.True(App.Forms.zhuce.Visible)
        Next
        ' With new instances, Form1's Load must still find no passID after both refusals and
        ' reopen zhuce.
        App.Forms.zhuce = Nothing
        App.Forms.Form1 = Nothing
        App.Forms.Form1.Show()
        Assert.True(App.Forms.zhuce.Visible)
    End Sub

    ' 首次使用在上个月（一月时为去年十二月），与首次使用晚于今天（算作用完）
    <Fact>
    Public Sub DayCount_FirstUseInPreviousMonth()
        ' This is the last day of the previous month; on January 10 it is December 31, ten days
        ' back, so "10" is expected.
        Dim firstUse = New Date(Today.Year, Today.Month, 1).AddDays(-1)
        SetFirstUse(firstUse)
        App.Forms.zhuce.Show()
        ' Remaining days are 20 minus the days elapsed, floored at 0; for example, 25 elapsed days
        ' give "0".
        Assert.Equal(CStr(Math.Max(0, 20 - (Today - firstUse).Days)), App.Forms.zhuce.timeLabel2.Text)
    End Sub

    <Fact>
    Public Sub DayCount_FirstUseLaterThanTodayIsUsedUp()
        SetFirstUse(Today.AddDays(1))
        App.Forms.zhuce.Show()
        Assert.Equal("0", App.Forms.zhuce.timeLabel2.Text)
    End Sub
End Class
