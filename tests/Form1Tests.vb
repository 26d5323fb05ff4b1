' Windows Forms wants one thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test shows Form1 as the program starts it, from a folder that holds Resources.resx, and
''' works it through its controls. Closing Form1 ends the program, so a test disposes it instead.
''' </summary>
Public Class Form1Tests

    ' --- Start ---

    <Fact>
    Public Sub StartsWithTheShippedSettingsFile()

        ' Deleting Example.txt first means the comparison below passes only if starting Form1
        ' writes the file again, with the embedded Blog_Equalizer.Example.txt as its content.
        Dim strExample As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Blog Equalizer", "Example.txt")
        If IO.File.Exists(strExample) Then IO.File.Delete(strExample)

        Using f As Form1 = ShowForm1(AppDomain.CurrentDomain.BaseDirectory)
            ' ShowForm1 made the test's output folder the working folder, so the title must equal
            ' the txtName string of the Resources.resx found there.
            Assert.Equal(New Resources.ResXResourceSet("Resources.resx").GetString("txtName"), f.Text)
            Assert.True(f.picLeftAd.Visible And f.picRightAd.Visible And f.picBottomAd.Visible)
            Assert.NotNull(f.picBottomAd.Image)
            Using r As New IO.StreamReader(GetType(Form1).Assembly.GetManifestResourceStream("Blog_Equalizer.Example.txt"))
                Assert.Equal(r.ReadToEnd(), IO.File.ReadAllText(strExample))
            End Using
            ' Before any calculation each of the three result labels is expected to show a dash.
            Assert.Equal("-", f.lblKeywordDensity.Text)
            Assert.Equal("-", f.lblKeywordOccurrence.Text)
            Assert.Equal("-", f.lblTotalWordCount.Text)
        End Using

    End Sub

    <Fact>
    Public Sub WithoutTheSettingsFileItSaysSoAndEnds()

        ' A new empty folder holds no Resources.resx, so the separately started program is
        ' expected to show a window titled Error; pressing Return dismisses it, and the process
        ' must then exit within ten seconds.
        Using p As Diagnostics.Process = StartProgram(NewFolder())
            Dim strWindow As String = WindowOf("^Error$")
            Xdotool("windowfocus --sync " & strWindow & " key Return")
            Assert.True(p.WaitForExit(10000))
        End Using

    End Sub

    ' --- Blog Assistant ---

    <Fact>
    Public Sub GenerateShowsEachHeadingAndCollapsesAnEmptySection()

        Using f As Form1 = ShowForm1(AppDomain.CurrentDomain.BaseDirectory)
            ' The title's outer spaces are expected to be trimmed.
            f.txtTitle.Text = " My title "
            f.txtSubheadings.Text = "First" & vbNewLine & "Second"
            f.btnCalculate_BlogAssistant.PerformClick()
            Using frm As frmDisplayPreview = Application.OpenForms("frmDisplayPreview")
                ' Each empty section (Introduction, Conclusion, Call To Action) is expected to
                ' give its heading and one blank line. Each subheading gets a line of its own, and
                ' the script ends with two line breaks.
                Assert.Equal(Join({"Title", "", "My title", "", "Introduction", "", "Subheadings", "", "First", "Second", "", "Conclusion", "", "Call To Action", "", ""}, vbNewLine), frm.txtScript.Text)
            End Using
        End Using

    End Sub

    ' --- Density Analyzer ---

    <Fact>
    Public Sub CalculateCountsWordsOnEveryLine()

        Using f As Form1 = ShowForm1(AppDomain.CurrentDomain.BaseDirectory)
            f.TabControl1.SelectedIndex = 1
            f.txtKeyword.Text = "one"
            ' The line breaks mix a bare vbLf with vbNewLine, giving the words one, two, three and
            ' one: 4 words, 2 of them the keyword, so 2 / 4 = 50%.
            f.txtText.Text = "one" & vbLf & "two" & vbNewLine & "three one"
            f.btnCalculate_DensityAnalyzer.PerformClick()
            Assert.Equal("50%", f.lblKeywordDensity.Text)
            Assert.Equal("2", f.lblKeywordOccurrence.Text)
            Assert.Equal("4", f.lblTotalWordCount.Text)
        End Using

    End Sub

    <Fact>
    Public Sub CalculateAsksForAnEmptyKeywordOrText()

        Using f As Form1 = ShowForm1(AppDomain.CurrentDomain.BaseDirectory)
            f.TabControl1.SelectedIndex = 1
            ' A keyword of a single space must count as empty. CloseDialogOf closes each message
            ' box, so the click returns and its text can be read.
            f.txtKeyword.Text = " "
            f.txtText.Text = "some text"
            Assert.Equal("Please enter a keyword", MessageOf(CloseDialogOf(AddressOf f.btnCalculate_DensityAnalyzer.PerformClick)))
            f.txtKeyword.Text = "text"
            f.txtText.Text = ""
            Assert.Equal("Please enter the text to analyze", MessageOf(CloseDialogOf(AddressOf f.btnCalculate_DensityAnalyzer.PerformClick)))
            ' The total still shows a dash, so input that is turned away leaves the results
            ' unchanged.
            Assert.Equal("-", f.lblTotalWordCount.Text)
        End Using

    End Sub

    <Fact>
    Public Sub KeywordAndTextComeBackAtTheNextStart()

        ' A GUID keyword cannot match a value left by an earlier run, so finding it in the second
        ' Form1 shows that this run stored it.
        Dim strKeyword As String = Guid.NewGuid().ToString()
        Using f As Form1 = ShowForm1(AppDomain.CurrentDomain.BaseDirectory)
            f.TabControl1.SelectedIndex = 1
            f.txtKeyword.Text = strKeyword
            f.txtText.Text = "first line" & vbLf & strKeyword
            f.btnCalculate_DensityAnalyzer.PerformClick()
        End Using
        ' The second Form1 starts from the same working folder and must bring back the keyword and
        ' the text exactly, the bare vbLf included.
        Using f As Form1 = ShowForm1(AppDomain.CurrentDomain.BaseDirectory)
            Assert.Equal(strKeyword, f.txtKeyword.Text)
            Assert.Equal("first line" & vbLf & strKeyword, f.txtText.Text)
        End Using

    End Sub

    ' --- Keyword Tool ---

    <Fact>
    Public Sub GenerateListsEveryCombinationInListOrder()

        Using f As Form1 = ShowForm1(AppDomain.CurrentDomain.BaseDirectory)
            f.TabControl1.SelectedIndex = 2
            ' DoEvents lets the tab switch, and then the focus change, take effect before the box
            ' is checked; once focused, the first list is expected to be empty.
            Application.DoEvents()
            f.txtWords1.Focus()
            Application.DoEvents()
            Assert.Equal("", f.txtWords1.Text)
            f.txtWords1.Text = "a" & vbLf & "b"
            ' The blank line in the second list is skipped, so the lists count 2 × 3 × 2 = 12
            ' combinations rather than 2 × 4 × 2 = 16.
            f.txtWords2.Text = "c" & vbLf & vbLf & "d" & vbLf & "e"
            f.txtWords3.Text = "f" & vbLf & "g"
            ' The total label is updated by a key release in a list box, so OnKeyUp is raised as a
            ' typed G would raise it.
            Raise(f.txtWords3, "OnKeyUp", New KeyEventArgs(Keys.G))
            Assert.Equal("12 total combinations", f.lblTotalCombinations.Text)
            f.radSeperatorPlus.Checked = True
            f.radWrapInBrackets.Checked = True
            f.btnGenerate_KeywordTool.PerformClick()
            ' The first list varies slowest and the last fastest. The plus sign goes between the
            ' words, and brackets wrap each whole line.
            Assert.Equal({"[a+c+f]", "[a+c+g]", "[a+d+f]", "[a+d+g]", "[a+e+f]", "[a+e+g]", "[b+c+f]", "[b+c+g]", "[b+d+f]", "[b+d+g]", "[b+e+f]", "[b+e+g]"}, f.txtCombinations.Lines)
        End Using

    End Sub

    <Fact>
    Public Sub CustomSeparatorJoinsTwoLists()

        Using f As Form1 = ShowForm1(AppDomain.CurrentDomain.BaseDirectory)
            f.TabControl1.SelectedIndex = 2
            Application.DoEvents()
            f.txtWords1.Text = "a" & vbLf & "b"
            f.txtWords2.Text = "c"
            ' Choosing Custom must show txtCustom and move the focus into it; choosing Nothing
            ' later must hide it again.
            f.radSeperatorCustom.Checked = True
            Assert.True(f.txtCustom.Visible)
            Assert.True(f.txtCustom.Focused)
            f.txtCustom.Text = "_"
            f.radWrapInQuotes.Checked = True
            f.btnGenerate_KeywordTool.PerformClick()
            ' Two lists of 2 and 1 words give 2 × 1 = 2 lines, each joined with the custom
            ' underscore and wrapped in double quotes.
            Assert.Equal({"""a_c""", """b_c"""}, f.txtCombinations.Lines)
            f.radSeperatorNothing.Checked = True
            Assert.False(f.txtCustom.Visible)
        End Using

    End Sub

    ' --- Menus and ads ---

    <Fact>
    Public Sub AboutShowsTheSoftwareAndCompanyNames()

        Using f As Form1 = ShowForm1(AppDomain.CurrentDomain.BaseDirectory)
            ' CloseDialogOf returns the About form after closing it, and its labels can still be
            ' read; Using then disposes it.
            Using frm As frmAbout = CloseDialogOf(AddressOf f.AboutToolStripMenuItem.PerformClick)
                Assert.Equal(f.Text, frm.lblSoftwareName.Text)
                Assert.Equal(New Resources.ResXResourceSet("Resources.resx").GetString("txtCompanyName"), frm.lblCompanyName.Text)
            End Using
        End Using

    End Sub

    <Fact>
    Public Sub ExampleAndAdsOpenInTheDefaultProgram()

        ' A default program of the test's own writes down what it was asked to open.
        Dim strBin As String = NewFolder()
        Dim strOpened As String = IO.Path.Combine(strBin, "opened")
        ' A shell script named xdg-open, placed first on PATH, takes the real one's place for the
        ' stub Process.Start. It appends each target it is given to the opened file.
        IO.File.WriteAllText(IO.Path.Combine(strBin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & strOpened & "'" & vbLf)
        Shell("chmod +x " & IO.Path.Combine(strBin, "xdg-open"), AppWinStyle.Hide, True)
        Environment.SetEnvironmentVariable("PATH", strBin & ":" & Environment.GetEnvironmentVariable("PATH"))

        Using f As Form1 = ShowForm1(AppDomain.CurrentDomain.BaseDirectory)
            f.ExampleToolStripMenuItem.PerformClick()
            Raise(f.picRightAd, "OnClick", EventArgs.Empty)
            Dim swWait As Stopwatch = Stopwatch.StartNew()
            ' Each open runs in a separate process, so the test waits up to ten seconds for both
            ' lines to appear.
            Do Until IO.File.Exists(strOpened) AndAlso IO.File.ReadAllLines(strOpened).Length = 2 OrElse swWait.ElapsedMilliseconds > 10000
                Threading.Thread.Sleep(50)
            Loop
            Dim strLines() As String = IO.File.ReadAllLines(strOpened)
            ' The two processes may write in either order, so the lines are sorted before they are
            ' compared.
            Array.Sort(strLines)
            Assert.Equal({IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Blog Equalizer", "Example.txt"),
                          New Resources.ResXResourceSet("Resources.resx").GetString("txtAdLink160x600_RIGHT")}, strLines)
        End Using

    End Sub

    <Fact>
    Public Sub WithoutAdsTheMainPanelFillsTheWindow()

        ' NewFolder(False, False, False) writes a Resources.resx with the title Layout test and
        ' all three ad flags off.
        Using f As Form1 = ShowForm1(NewFolder(False, False, False))
            Assert.Equal("Layout test", f.Text)
            Assert.False(f.picLeftAd.Visible Or f.picRightAd.Visible Or f.picBottomAd.Visible)
            ' With no ads the panel is expected at (0, 30) and as wide as the client area, and the
            ' window is expected to be 68 pixels taller than the panel.
            Assert.Equal(New Drawing.Point(0, 30), f.pnlMain.Location)
            Assert.Equal(f.pnlMain.Width, f.ClientSize.Width)
            Assert.Equal(f.pnlMain.Height + 68, f.Height)
        End Using

    End Sub

    <Fact>
    Public Sub RightAdOnlyMovesNextToTheMainPanel()

        Using f As Form1 = ShowForm1(NewFolder(False, True, False))
            Assert.False(f.picLeftAd.Visible Or f.picBottomAd.Visible)
            Assert.True(f.picRightAd.Visible)
            ' With only the right ad the panel is expected at (0, 50). The ad should sit 15 pixels
            ' right of the panel, and the window should end 25 pixels past the ad.
            Assert.Equal(New Drawing.Point(0, 50), f.pnlMain.Location)
            Assert.Equal(f.pnlMain.Right + 15, f.picRightAd.Left)
            Assert.Equal(f.picRightAd.Right + 25, f.Width)
        End Using

    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()

        Using p As Diagnostics.Process = StartProgram(AppDomain.CurrentDomain.BaseDirectory)
            Dim strWindow As String = WindowOf("^Blog Equalizer$")
            ' File is the first menu, and Exit its only item.
            Xdotool("mousemove --window " & strWindow & " 30 12 click 1")
            ' The half-second pause lets the menu open before the second click, at (45, 35) within
            ' the window, lands on its item.
            Threading.Thread.Sleep(500)
            Xdotool("mousemove --window " & strWindow & " 45 35 click 1")
            ' Exit must end the separately started process within ten seconds.
            Assert.True(p.WaitForExit(10000))
        End Using

    End Sub

End Class
