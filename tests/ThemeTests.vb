''' <summary>
''' Tests the dark-mode check box: it recolours the main window and quiz windows opened later, and
''' it stores "sombre" or "clair" in My.Settings.mode. It also tests that this value survives a
''' shutdown and is applied at the next start.
''' </summary>
Public Class ThemeTests

    ''' <summary>
    ''' This is the dark background expected on forms. The list's dark background differs slightly,
    ''' at 44, 46, 49.
    ''' </summary>
    Private Shared ReadOnly DarkBack As Color = Color.FromArgb(44, 46, 51)

    <Fact>
    Public Sub DarkModeBoxDarkensTheWindowsAndStoresSombre()
        Ui.Run(Sub()
                   Dim main = Ui.Start()
                   ' Unchecking first makes the True a real change, so the handler runs whatever
                   ' state the saved setting left the box in at start.
                   main.CheckBox1.Checked = False
                   main.CheckBox1.Checked = True
                   Assert.Equal(DarkBack, main.BackColor)
                   Assert.Equal(Color.FromArgb(44, 46, 49), main.ListView1.BackColor)
                   Assert.Equal("sombre", PaysDuMonde.My.MySettings.Default.mode)
                   Ui.WhenQuizShows(Sub(quiz)
                                        Assert.Equal(DarkBack, quiz.BackColor)
                                        Assert.Equal(Color.White, quiz.Label3.ForeColor)
                                    End Sub)
                   ' The quiz opened after the switch must take the dark colours too, as checked
                   ' in the driver above.
                   main.Button3.PerformClick()

                   main.CheckBox1.Checked = False
                   Assert.Equal(Control.DefaultBackColor, main.BackColor)
                   Assert.Equal("clair", PaysDuMonde.My.MySettings.Default.mode)
               End Sub)
    End Sub

    <Fact>
    Public Sub ThemeIsSavedOnExitAndBackAtTheNextStart()
        Ui.Run(Sub()
                   For Each dark In {True, False}
                       Dim main = Ui.Start()
                       main.CheckBox1.Checked = dark
                       ' The program closes: My.Application shuts down and saves My.Settings.
                       Ui.Invoke(PaysDuMonde.My.MyProject.Application, GetType(ApplicationServices.WindowsFormsApplicationBase), "OnShutdown")
                       ' A new MySettings instance reads from storage rather than from Default's
                       ' memory, so this shows that the protected shutdown step wrote the value.
                       Assert.Equal(If(dark, "sombre", "clair"), New PaysDuMonde.My.MySettings().mode)

                       ' The next start reads the saved value.
                       PaysDuMonde.My.MySettings.Default.Reload()
                       ' Reload replaced Default's values with the stored ones, so this start sees
                       ' what a new process would.
                       main = Ui.Start()
                       Assert.Equal(dark, main.CheckBox1.Checked)
                       Assert.Equal(If(dark, DarkBack, Control.DefaultBackColor), main.BackColor)
                   Next
               End Sub)
    End Sub

End Class
