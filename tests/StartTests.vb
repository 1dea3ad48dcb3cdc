Imports System.Reflection
Imports EmpireDiningShop_ELRIVEX

Public Class StartTests
    <Fact>
    Sub StartOpensTheMenuWithTodayAndTheGreeting()
        Ui.Run(Sub()
                   Dim app As New Global.EmpireDiningShop_ELRIVEX.My.MyApplication()
                   Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
                   ' MyApplication builds its startup form in the non-public OnCreateMainForm, so
                   ' reflection calls it as the application framework would at startup, then reads
                   ' MainForm back the same way.
                   app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   Dim menu = Assert.IsType(Of frm_mainmenu_elrivex)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
                   ' Show raises the form's Load event before the labels are read.
                   menu.Show()
                   Assert.Equal("Hello " & Environment.UserName, menu.lbl_welcome.Text)
                   ' Only the date part is compared, so a label that also shows a time still
                   ' passes.
                   Assert.Equal(Date.Today, CDate(menu.lbl_date.Text).Date)
               End Sub)
    End Sub

    <Fact>
    Sub ExitEndsTheProgram()
        Dim xdotool = Function(args As String)
                          Using x = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
                              ' Reading all output before WaitForExit keeps a full redirected pipe
                              ' from stalling xdotool.
                              Dim output = x.StandardOutput.ReadToEnd()
                              x.WaitForExit()
                              ' Each window id comes back on its own line, and the trailing line
                              ' feed would otherwise leave an empty entry.
                              Return output.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
                          End Using
                      End Function
        ' THE MENU THIS PROGRAM OPENS IS THE ONE WINDOW OF THAT NAME NOT THERE BEFORE IT STARTED.
        Dim before = xdotool("search --name ^frm_mainmenu_elrivex$")
        Dim info As New ProcessStartInfo("mono", "EmpireDiningShopELRIVEX.exe") With {.UseShellExecute = False}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Using program = Process.Start(info)
            Dim menu = ""
            For tries = 1 To 60
                ' Up to 60 polls at 500 ms give the menu about thirty seconds to appear.
                menu = xdotool("search --name ^frm_mainmenu_elrivex$").Except(before).FirstOrDefault()
                If menu IsNot Nothing Then Exit For
                Threading.Thread.Sleep(500)
            Next
            Assert.NotNull(menu)
            Threading.Thread.Sleep(1000)
            ' THE EXIT BUTTON STANDS IN THE MENU'S TOP LEFT CORNER.
            xdotool("mousemove --window " & menu & " 22 20 click 1")
            ' WaitForExit returns False after 20 seconds, failing the test rather than hanging it.
            Assert.True(program.WaitForExit(20000))
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub
End Class
