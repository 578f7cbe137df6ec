''' <summary>
''' Tests, on the one thread that Ui.Run provides, that choosing a country in the main window's list
''' fills its detail labels and that clicking the author label hands a link to the desktop opener. A
''' row is chosen by setting its Selected flag and pumping messages, as a user's click would. The
''' link test puts a fake opener script first on PATH. It then polls the file that the script
''' writes, because the script runs as a separate process.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' First throws if no row has exactly this text, so a misspelt country fails at once. DoEvents
    ''' pumps pending window messages so that the selection's handlers have run before the caller
    ''' reads the labels.
    ''' </summary>
    Private Shared Sub Choose(main As PaysDuMonde.Form1, country As String)
        main.ListView1.Items.Cast(Of ListViewItem)().First(Function(row) row.Text = country).Selected = True
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ChoosingACountryShowsItsDetails()
        Ui.Run(Sub()
                   Dim main = Ui.Start()
                   Choose(main, "Japon")
                   ' The assertions pair Label4 with the country, Label2 with the capital and
                   ' Label10 with the continent.
                   Assert.Equal("Japon", main.Label4.Text)
                   Assert.Equal("Tokyo", main.Label2.Text)
                   Assert.Equal("Asie", main.Label10.Text)

                   Choose(main, "Vatican")
                   Assert.Equal("Vatican", main.Label4.Text)
                   Assert.Equal("Cité du Vatican", main.Label2.Text)
                   ' Label6 and Label8 put units after the number, and the area keeps its decimal
                   ' comma.
                   Assert.Equal("804 habitants", main.Label6.Text)
                   Assert.Equal("0,44 km²", main.Label8.Text)
                   Assert.Equal("Europe", main.Label10.Text)
                   ' Index 4 of a pays_infos entry is the description. It is compared whole
                   ' against the data rather than against a literal.
                   Assert.Equal(main.pays_infos("Vatican")(4), main.Label15.Text)
                   Assert.NotNull(main.PictureBox1.Image)

                   ' Togo's description, the longest, shows whole, wrapped at the label's width.
                   Choose(main, "Togo")
                   Assert.Equal(main.pays_infos("Togo")(4), main.Label15.Text)
                   ' With a height of zero and WordBreak, MeasureText returns the height that the
                   ' text needs when wrapped to the label's width. The label must be at least that
                   ' tall, and its right edge must lie inside the group box, or part of the text
                   ' would be cut off.
                   Dim wrapped = TextRenderer.MeasureText(main.Label15.Text, main.Label15.Font, New Size(main.Label15.Width, 0), TextFormatFlags.WordBreak)
                   Assert.InRange(wrapped.Height, 1, main.Label15.Height)
                   Assert.InRange(main.Label15.Right, 0, main.GroupBox1.Width)
               End Sub)
    End Sub

    <Fact>
    Public Sub AuthorLinkIsHandedToTheDesktopOpener()
        ' A fresh random folder under the temp path holds a fake xdg-open, which writes its
        ' arguments to the file named url.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim record = IO.Path.Combine(folder, "url")
        Dim opener = IO.Path.Combine(folder, "xdg-open")
        IO.File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$@"" > '" & record & "'" & vbLf)
        ' Without the execute bit, the PATH lookup would not run the script. WaitForExit lets
        ' chmod finish before the window opens.
        Process.Start("chmod", "+x """ & opener & """").WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first makes this opener win over any real one. The old PATH is
        ' restored and the folder deleted in Finally, even when the test fails.
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
        Try
            Ui.Run(Sub()
                       Dim main = Ui.Start()
                       ' OnClick is protected and declared on Control, so it is reached by
                       ' reflection on that type. Raising it runs the label's Click handlers.
                       Ui.Invoke(main.Label13, GetType(Control), "OnClick", EventArgs.Empty)
                   End Sub)
            Dim waited = 0
            ' The loop waits until the record exists and holds echo's newline, or until 5000 ms
            ' (50 sleeps of 100) have passed. After a timeout with no file, ReadAllText throws and
            ' the test fails.
            While Not (IO.File.Exists(record) AndAlso IO.File.ReadAllText(record).Contains(vbLf)) AndAlso waited < 5000
                Threading.Thread.Sleep(100)
                waited += 100
            End While
            ' Trim removes echo's trailing newline before the comparison.
            Assert.Equal("https://mirefen.example", IO.File.ReadAllText(record).Trim())
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

End Class
