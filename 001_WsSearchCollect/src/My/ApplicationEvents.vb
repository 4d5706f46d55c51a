Namespace My

    Partial Friend Class MyApplication

        ' 系统设置与运行设置都保存在程序所在目录的 INI 文件中。
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Both paths live in shared fields, so the tests can point them at temporary INI files
            ' in place of these.
            SharedStr.SystemIniPath = IO.Path.Combine(Windows.Forms.Application.StartupPath, "System.ini")
            SharedStr.ConfigPath = IO.Path.Combine(Windows.Forms.Application.StartupPath, "Config.ini")
        End Sub
    End Class
End Namespace
