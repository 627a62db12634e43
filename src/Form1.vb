''' <summary>
''' When the form loads, it reads passID from the registry and opens the registration form zhuce
''' unless passID equals the hash of zhucexinxi's zhucema.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '未注册（passID 不是注册码的哈希值）时打开注册窗口
        Dim zhuceinfo As New zhucexinxi
        Dim passID = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\ComputerTestKey\Shellas\pass", "passID", Nothing)
        If passID Is Nothing OrElse passID <> zhuceinfo.zhucema.GetHashCode Then
            zhuce.Show()
        End If
    End Sub
End Class
