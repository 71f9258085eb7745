''' <summary>
''' Runs the program's real start-up, My.MyApplication.Main, on the test thread. A timer checks
''' every 200 ms for a visible Form1, records its icon, its tray icon and its logo, and then closes
''' it. Closing the main window ends Main, so the assertions run only after it returns.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheStartOpensTheMainWindowWithItsIconsAndLogo()
        Dim window As Form1 = Nothing
        Dim icon As Drawing.Icon = Nothing
        Dim trayIcon As Drawing.Icon = Nothing
        Dim logo As Drawing.Image = Nothing
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    window = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                    If window IsNot Nothing AndAlso window.Visible Then
                        icon = window.Icon
                        trayIcon = window.NotifyIcon1.Icon
                        logo = window.PictureBox1.BackgroundImage
                        window.Close()
                    End If
                End Sub
            timer.Start()
            ' Returns once the main window has closed.
            Global.WindowsApplication1.My.MyApplication.Main({})
        End Using
        Assert.True(window.IsDisposed)
        ' A new Form carries the default icon, so NotSame shows that start-up gave the window a
        ' different one.
        Assert.NotSame(New Form().Icon, icon)
        Assert.NotNull(trayIcon)
        Assert.NotNull(logo)
    End Sub
End Class
