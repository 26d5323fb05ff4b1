''' <summary>
''' Main window of a writing helper with three tools: a blog outline preview, a keyword density
''' counter and a keyword combination generator. On load it reads the window title, ad flags, ad
''' links and ad images from Resources.resx, extracts an embedded example text into the shared
''' program data folder, sizes the window for whichever ads are on, and restores the density inputs
''' from the last session. Those inputs are saved again before each density calculation that passes
''' its checks and on close. The three word-list boxes feed FillWordArrays, which both the key
''' handler and the Generate button call, so arrWords1 to arrWords3 match the boxes before
''' combinations are built.
''' </summary>
Public Class Form1

    Dim blnZalnezoMachine As Boolean

    ''' <summary>
    ''' Links opened when the matching ad picture is clicked; read from the resx at load and left
    ''' Nothing when that file is absent.
    ''' </summary>
    Dim strGLOBAL_BottomAdLink As String
    Dim strGLOBAL_LeftAdLink As String
    Dim strGLOBAL_RightAdLink As String

    ''' <summary>
    ''' Read from the resx at load and handed to the About window.
    ''' </summary>
    Dim strCompanyName As String

    ''' <summary>
    ''' Lines of the three word-list boxes, replaced with fresh lists by FillWordArrays on every key
    ''' release in those boxes and before each Generate.
    ''' </summary>
    Dim arrWords1 As ArrayList
    Dim arrWords2 As ArrayList
    Dim arrWords3 As ArrayList

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Per-machine shared data folder (CommonApplicationData plus the product name), created if
        ' absent so the example file can be written into it.
        strProgramDataFolder = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Blog Equalizer"
        If System.IO.Directory.Exists(strProgramDataFolder) = False Then System.IO.Directory.CreateDirectory(strProgramDataFolder)

        blnZalnezoMachine = System.IO.Directory.Exists("C:\Users\devuser\Documents\Visual Studio 2017\Projects\SampleProject")

        Dim strName As String
        Dim blnBottomAd As Boolean
        Dim blnLeftAd As Boolean
        Dim blnRightAd As Boolean
        ' Stays Nothing when the resx file is absent; the three ad flags then stay False, so none
        ' of the ad branches below reads from it.
        Dim rs As System.Resources.ResXResourceSet = Nothing

        ' Both this path and the one opened below are relative to the current working directory.
        ' They are spelled the same because file names may be case-sensitive.
        If System.IO.File.Exists("Resources.resx") = True Then

            rs = New System.Resources.ResXResourceSet("Resources.resx")

            strName = rs.GetString("txtName")
            strCompanyName = rs.GetString("txtCompanyName")

            ' CBool of Nothing is False, so a missing flag key leaves that ad hidden.
            blnBottomAd = CBool(rs.GetObject("chkInsertBottomAd"))
            strGLOBAL_BottomAdLink = rs.GetString("txtAdLink728x90")

            blnLeftAd = CBool(rs.GetObject("chkInsertLeftAd"))
            blnRightAd = CBool(rs.GetObject("chkInsertRightAd"))
            strGLOBAL_LeftAdLink = rs.GetString("txtAdLink160x600_LEFT")
            strGLOBAL_RightAdLink = rs.GetString("txtAdLink160x600_RIGHT")

            ' The title from the resx is reused as the product name by the About box and the
            ' message boxes.
            Me.Text = strName

            ' Any old copy is deleted, with delete errors ignored, and written again from the
            ' embedded resource on every launch, so the Example menu opens the embedded text.
            If System.IO.File.Exists(strProgramDataFolder & "\Example.txt") = True Then
                Try
                    System.IO.File.Delete(strProgramDataFolder & "\Example.txt")
                Catch : End Try
            End If
            ExtractFileFromResource("Blog_Equalizer.Example.txt", strProgramDataFolder & "\Example.txt")

        Else
            MsgBox("Required RESX file is missing. The software will close.", vbOKOnly, "Error")
            KillApp()
        End If

        If blnBottomAd = True Then
            picBottomAd.Visible = True
            ' The second argument makes the key lookup ignore case.
            picBottomAd.Image = rs.GetObject("bottom_png", True)
        Else
            picBottomAd.Visible = False
        End If

        If blnLeftAd = True Then
            picLeftAd.Visible = True
            picLeftAd.Image = rs.GetObject("left_png", True)
        Else
            picLeftAd.Visible = False
        End If

        If blnRightAd = True Then
            picRightAd.Visible = True
            picRightAd.Image = rs.GetObject("right_png", True)
        Else
            picRightAd.Visible = False
        End If

        ' Each branch handles one combination of the three flags; the seven listed cover every
        ' case except all three on, which keeps the design-time layout. Hidden ad pictures keep
        ' their design-time bounds, so several branches measure the window from them.
        If blnLeftAd = False And blnRightAd = False And blnBottomAd = False Then

            'If bottom, left and right advertisements are disabled

            Me.pnlMain.Top = 30
            Me.pnlMain.Left = 0
            ' Adding the border width makes the client area as wide as the panel.
            Me.Width = pnlMain.Width + (Me.Width - Me.ClientSize.Width)
            Me.Height = pnlMain.Height + 68

        ElseIf blnLeftAd = False And blnRightAd = False And blnBottomAd = True Then
            pnlMain.Left = 0
            picBottomAd.Left = 10
            Me.Width = picBottomAd.Width + 35


        ElseIf blnLeftAd = True And blnRightAd = False And blnBottomAd = True Then
            Me.Width = picRightAd.Left + 15

        ElseIf blnLeftAd = True And blnRightAd = False And blnBottomAd = False Then

            'If left ad is visible only
            pnlMain.Top = 50
            ' The hidden right ad's left edge sets the width, ending the window just where that ad
            ' would start.
            Me.Width = picRightAd.Left
            Me.Height = picLeftAd.Top + picLeftAd.Height + 50

        ElseIf blnLeftAd = False And blnRightAd = True And blnBottomAd = False Then

            'If right ad is visible only

            pnlMain.Top = 50
            pnlMain.Left = 0
            picRightAd.Left = pnlMain.Left + pnlMain.Width + 15

            ' For example, a 600-wide panel and a 160-wide ad give 600 + 15 + 160 + 15 + 10 = 800.
            Me.Width = pnlMain.Width + 15 + picRightAd.Width + 15 + 10
            ' Height comes from the hidden left ad's design-time bounds.
            Me.Height = picLeftAd.Top + picLeftAd.Height + 50

        ElseIf blnLeftAd = False And blnRightAd = True And blnBottomAd = True Then

            'If both right and bottom ads are visible

            pnlMain.Left = 10
            picRightAd.Left = pnlMain.Left + pnlMain.Width + 10
            picBottomAd.Left = 10
            ' For example, a 728-wide bottom ad and a 160-wide right ad give 728 + 15 + 160 + 15 +
            ' 15 = 933.
            Me.Width = picBottomAd.Width + 15 + picRightAd.Width + 15 + 15

        ElseIf blnLeftAd = True And blnRightAd = True And blnBottomAd = False Then

            'If left and right ads are visible

            pnlMain.Top = 50

        Else

            'If left, right and bottom ads are visible
            'Whatever done in this section has been done at design time
            'NOTHING SHOULD GO IN THIS SECTION

        End If

        ' Dashes show until the first density calculation fills these labels.
        lblKeywordOccurrence.Text = "-"
        lblKeywordDensity.Text = "-"
        lblTotalWordCount.Text = "-"

        RestoreSettings()

        TabControl1.SelectedIndex = 0

        ' Focus goes to txtDummy rather than a word-list box, whose Enter handler would clear its
        ' placeholder text.
        txtDummy.Focus()

    End Sub

    ''' <summary>
    ''' Stores only the two density inputs in the VB settings store under the product and section
    ''' names; RestoreSettings reads the same keys back with empty defaults.
    ''' </summary>
    Private Sub SaveSettings()

        SaveSetting("Blog Equalizer", "Density Analyzer", "txtKeyword", txtKeyword.Text)
        SaveSetting("Blog Equalizer", "Density Analyzer", "txtText", txtText.Text)

    End Sub

    Private Sub RestoreSettings()

        txtKeyword.Text = GetSetting("Blog Equalizer", "Density Analyzer", "txtKeyword", "")
        txtText.Text = GetSetting("Blog Equalizer", "Density Analyzer", "txtText", "")

    End Sub

    Private Sub btnCalculate_BlogAssistant_Click(sender As Object, e As EventArgs) Handles btnCalculate_BlogAssistant.Click

        Dim frm As New frmDisplayPreview
        ' Each section is its label with colons removed, a blank line, then the trimmed box text,
        ' with a blank line between sections.
        frm.txtScript.Text = Replace(lblTitle.Text, ":", "") & vbNewLine & vbNewLine & Me.txtTitle.Text.Trim() & vbNewLine & vbNewLine & Replace(lblIntroduction.Text, ":", "") & vbNewLine & vbNewLine & Me.txtIntroduction.Text.Trim() & vbNewLine & vbNewLine & Replace(lblSubheadings.Text, ":", "") & vbNewLine & vbNewLine & Me.txtSubheadings.Text.Trim() & vbNewLine & vbNewLine & Replace(lblConclusion.Text, ":", "") & vbNewLine & vbNewLine & Me.txtConclusion.Text.Trim() & vbNewLine & vbNewLine & Replace(Me.lblCallToAction.Text, ":", "") & vbNewLine & vbNewLine & txtCallToAction.Text.Trim()
        ' An empty box leaves four line breaks between its label and the next label, and this
        ' single pass turns them into two. Example: an empty Introduction gives Introduction, a
        ' blank line, then Subheadings.
        frm.txtScript.Text = Replace(frm.txtScript.Text, vbNewLine & vbNewLine & vbNewLine & vbNewLine, vbNewLine & vbNewLine)
        frm.Show()

    End Sub

    ''' <summary>
    ''' Counts case-insensitive, non-overlapping matches by resuming each search just past the last
    ''' hit, so "aaaa" holds "aa" twice, not three times. Matches are substrings, so "cat" also
    ''' counts inside "concatenate". The search string must be non-empty; the density button rejects
    ''' a blank keyword before calling.
    ''' </summary>
    Function GetStringOccurences(ByVal sInputStr As String, ByVal sSrchString As String) As Integer

        Dim iPos As Integer
        Dim iCt As Integer
        Do
            iPos = LCase(sInputStr).IndexOf(LCase(sSrchString), iPos)
            If iPos <> -1 Then
                iCt = iCt + 1
                iPos = iPos + sSrchString.Length
            End If
        Loop Until iPos = -1
        Return iCt

    End Function

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Saving here keeps the density inputs even when Calculate was never pressed.
        SaveSettings()
        KillApp()

    End Sub

    Private Sub PicLeftAd_Click(sender As Object, e As EventArgs) Handles picLeftAd.Click

        ' Process.Start hands the link to the shell, so a web address opens in the default
        ' browser.
        Process.Start(strGLOBAL_LeftAdLink)

    End Sub

    Private Sub PicBottomAd_Click(sender As Object, e As EventArgs) Handles picBottomAd.Click

        Process.Start(strGLOBAL_BottomAdLink)

    End Sub

    Private Sub PicRightAd_Click(sender As Object, e As EventArgs) Handles picRightAd.Click

        Process.Start(strGLOBAL_RightAdLink)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

        Dim frm As New frmAbout
        frm.strCompanyName = strCompanyName
        ' The title set from the resx at load.
        frm.strSoftwareName = Me.Text
        frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Copies an embedded manifest resource to a file, and FileMode.Create truncates any existing
    ''' file. The name must match an embedded resource exactly, or the stream is Nothing and the
    ''' copy throws.
    ''' </summary>
    Sub ExtractFileFromResource(ByVal resourceName As String, ByVal strDestinationFilename As String)
        Using resFilestream As IO.Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(resourceName)

            Using fileStream As New IO.FileStream(strDestinationFilename, IO.FileMode.Create, IO.FileAccess.Write)

                resFilestream.CopyTo(fileStream)

            End Using

        End Using
    End Sub

    Private Sub ExampleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExampleToolStripMenuItem.Click

        ' Opens the extracted example with whatever program the shell associates with text files.
        Process.Start(strProgramDataFolder & "\Example.txt")

    End Sub

    Private Sub btnCalculate_DensityAnalyzer_Click(sender As Object, e As EventArgs) Handles btnCalculate_DensityAnalyzer.Click

        ' Both inputs are checked after trimming, so whitespace-only input is refused.
        If txtKeyword.Text.Trim() = "" Then
            MsgBox("Please enter a keyword", vbOKOnly, Me.Text)
            txtKeyword.Focus()
            Exit Sub
        End If

        If txtText.Text.Trim() = "" Then
            MsgBox("Please enter the text to analyze", vbOKOnly, Me.Text)
            txtText.Focus()
            Exit Sub
        End If

        ' Saved before calculating, so the inputs persist even if the calculation fails.
        SaveSettings()

        Try
            ' Line feeds become spaces so that words on different lines are split apart, whether
            ' a line ends in vbLf or vbNewLine (the vbCr left then is trimmed off its word). Only
            ' spaces and line breaks separate words; a tab between two words leaves them counted
            ' as one.
            Dim strText As String = Replace(txtText.Text.Trim(), vbLf, " ").Trim
            ' The keyword is matched as a substring of the whole text, so a multi-word keyword
            ' counts once per match while each of its words adds to the word total.
            Dim intOccurences As Integer = GetStringOccurences(strText, txtKeyword.Text.Trim)
            Dim intNumWords As Integer = 0

            ' Splitting on single spaces leaves empty pieces wherever spaces repeat; only
            ' non-empty pieces count as words.
            For i = 0 To strText.Split(" ").Length - 1
                If Len(strText.Split(" ")(i).Trim) > 0 Then
                    intNumWords = intNumWords + 1
                End If
            Next

            ' intNumWords is at least 1 here because the text held a non-space character. Example:
            ' 3 hits in 200 words gives 1.5%.
            Dim decimalKeywordDensity As Decimal = Math.Round((intOccurences / intNumWords) * 100, 1)
            lblKeywordDensity.Text = decimalKeywordDensity & "%"
            lblKeywordOccurrence.Text = intOccurences
            lblTotalWordCount.Text = intNumWords

        Catch : MsgBox("An error has occured, please enter valid numbers.", vbOKOnly + vbCritical, Me.Text) : End Try

    End Sub

    Private Sub btnGenerate_KeywordTool_Click(sender As Object, e As EventArgs) Handles btnGenerate_KeywordTool.Click

        ' Rebuilt here so the lists match the boxes even when they changed without a key release,
        ' for example through a mouse paste.
        FillWordArrays()

        Dim strWord1 As String
        Dim strWord2 As String
        Dim strWord3 As String
        Dim strConcatenatedWords As String
        Dim strCombinationsString As String

        ' Only lists filled in order give output: lists 1, 2 and 3, lists 1 and 2, or list 1
        ' alone. List 1 is the outermost loop, so lists a, b and x, y with a space give a x, a y,
        ' b x, b y.
        If arrWords1.Count > 0 And arrWords2.Count > 0 And arrWords3.Count > 0 Then

            For i = 0 To arrWords1.Count - 1

                strWord1 = arrWords1.Item(i)

                For j = 0 To arrWords2.Count - 1

                    strWord2 = arrWords2.Item(j)

                    For k = 0 To arrWords3.Count - 1

                        strWord3 = arrWords3.Item(k)

                        If Me.radSeperatorNothing.Checked = True Then
                            strConcatenatedWords = strWord1 & strWord2 & strWord3
                        ElseIf Me.radSeperatorSpace.Checked = True Then
                            strConcatenatedWords = strWord1 & " " & strWord2 & " " & strWord3
                        ElseIf Me.radSeperatorPlus.Checked = True Then
                            strConcatenatedWords = strWord1 & "+" & strWord2 & "+" & strWord3
                        ElseIf Me.radSeperatorMinus.Checked = True Then
                            strConcatenatedWords = strWord1 & "-" & strWord2 & "-" & strWord3
                        ElseIf Me.radSeperatorCustom.Checked = True Then
                            ' The custom text is inserted as typed, without trimming, so it may
                            ' hold spaces.
                            strConcatenatedWords = strWord1 & txtCustom.Text & strWord2 & txtCustom.Text & strWord3
                        End If

                        ' Each result gets its own line; brackets or quotes wrap only the joined
                        ' words, not the line break.
                        If Me.radWrapInBrackets.Checked = True Then
                            strCombinationsString = strCombinationsString & "[" & strConcatenatedWords & "]" & vbNewLine
                        ElseIf Me.radWrapInQuotes.Checked = True Then
                            strCombinationsString = strCombinationsString & ControlChars.Quote & strConcatenatedWords & ControlChars.Quote & vbNewLine
                        Else
                            strCombinationsString = strCombinationsString & strConcatenatedWords & vbNewLine
                        End If

                    Next

                Next

            Next

        ElseIf arrWords1.Count > 0 And arrWords2.Count > 0 And arrWords3.Count = 0 Then

            For i = 0 To arrWords1.Count - 1

                strWord1 = arrWords1.Item(i)

                For j = 0 To arrWords2.Count - 1

                    strWord2 = arrWords2.Item(j)

                    If Me.radSeperatorNothing.Checked = True Then
                        strConcatenatedWords = strWord1 & strWord2
                    ElseIf Me.radSeperatorSpace.Checked = True Then
                        strConcatenatedWords = strWord1 & " " & strWord2
                    ElseIf Me.radSeperatorPlus.Checked = True Then
                        strConcatenatedWords = strWord1 & "+" & strWord2
                    ElseIf Me.radSeperatorMinus.Checked = True Then
                        strConcatenatedWords = strWord1 & "-" & strWord2
                    ElseIf Me.radSeperatorCustom.Checked = True Then
                        strConcatenatedWords = strWord1 & txtCustom.Text & strWord2
                    End If

                    If Me.radWrapInBrackets.Checked = True Then
                        strCombinationsString = strCombinationsString & "[" & strConcatenatedWords & "]" & vbNewLine
                    ElseIf Me.radWrapInQuotes.Checked = True Then
                        strCombinationsString = strCombinationsString & ControlChars.Quote & strConcatenatedWords & ControlChars.Quote & vbNewLine
                    Else
                        strCombinationsString = strCombinationsString & strConcatenatedWords & vbNewLine
                    End If

                Next

            Next

        ElseIf arrWords1.Count > 0 And arrWords2.Count = 0 And arrWords3.Count = 0 Then

            For i = 0 To arrWords1.Count - 1

                strWord1 = arrWords1.Item(i)


                ' With one list there is nothing to join, so every separator choice leaves the
                ' word unchanged.
                If Me.radSeperatorNothing.Checked = True Then
                    strConcatenatedWords = strWord1
                ElseIf Me.radSeperatorSpace.Checked = True Then
                    strConcatenatedWords = strWord1
                ElseIf Me.radSeperatorPlus.Checked = True Then
                    strConcatenatedWords = strWord1
                ElseIf Me.radSeperatorMinus.Checked = True Then
                    strConcatenatedWords = strWord1
                ElseIf Me.radSeperatorCustom.Checked = True Then
                    strConcatenatedWords = strWord1
                End If

                If Me.radWrapInBrackets.Checked = True Then
                    strCombinationsString = strCombinationsString & "[" & strConcatenatedWords & "]" & vbNewLine
                ElseIf Me.radWrapInQuotes.Checked = True Then
                    strCombinationsString = strCombinationsString & ControlChars.Quote & strConcatenatedWords & ControlChars.Quote & vbNewLine
                Else
                    strCombinationsString = strCombinationsString & strConcatenatedWords & vbNewLine
                End If

            Next

        Else

            'IF ALL EMPTY, OR NO COMBINATIONS OF 3 / 2 / 1 WORDS
            strCombinationsString = ""

        End If

        txtCombinations.Text = strCombinationsString
        ' Trimming drops the line break after the last combination.
        txtCombinations.Text = txtCombinations.Text.Trim()

    End Sub

    ''' <summary>
    ''' Shared by all three word boxes; the text is cleared and its colour reset only while the box
    ''' still starts with the placeholder, so typed keywords are kept.
    ''' </summary>
    Private Sub txtWords1_Enter(sender As Object, e As EventArgs) Handles txtWords1.Enter, txtWords2.Enter, txtWords3.Enter

        If CType(sender, System.Windows.Forms.TextBox).Text.StartsWith("Enter keywords here") Then
            CType(sender, System.Windows.Forms.TextBox).Text = ""
            CType(sender, System.Windows.Forms.TextBox).ForeColor = Color.Black
        End If

    End Sub

    Private Sub txtWords1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtWords1.KeyUp, txtWords2.KeyUp, txtWords3.KeyUp

        ' Runs on each key release in any word box to keep the combination count label current.
        FillWordArrays()

    End Sub

    Private Sub FillWordArrays()

        ' New lists on every call, so no words linger from earlier text.
        arrWords1 = New ArrayList
        arrWords2 = New ArrayList
        arrWords3 = New ArrayList

        For i = 0 To txtWords1.Lines.Count - 1
            ' Lines that are exactly empty or start with the placeholder are skipped;
            ' whitespace-only lines are kept as words.
            If txtWords1.Lines(i).StartsWith("Enter keywords here") = False And txtWords1.Lines(i) <> "" Then
                arrWords1.Add(txtWords1.Lines(i))
            End If
        Next

        For i = 0 To txtWords2.Lines.Count - 1
            If txtWords2.Lines(i).StartsWith("Enter keywords here") = False And txtWords2.Lines(i) <> "" Then
                arrWords2.Add(txtWords2.Lines(i))
            End If
        Next

        For i = 0 To txtWords3.Lines.Count - 1
            If txtWords3.Lines(i).StartsWith("Enter keywords here") = False And txtWords3.Lines(i) <> "" Then
                arrWords3.Add(txtWords3.Lines(i))
            End If
        Next

        Dim intWord1Count As Integer
        Dim intWord2Count As Integer
        Dim intWord3Count As Integer

        ' An empty list counts as 1 so the product reflects only the filled lists; for example 3,
        ' 2 and 0 words give 6. As in Generate, the lists count only when filled in order, so the
        ' total is 0 when list 1 is empty or list 3 is filled while list 2 is empty.
        If arrWords1.Count > 0 Then
            intWord1Count = arrWords1.Count
        Else
            intWord1Count = 1
        End If

        If arrWords2.Count > 0 Then
            intWord2Count = arrWords2.Count
        Else
            intWord2Count = 1
        End If

        If arrWords3.Count > 0 Then
            intWord3Count = arrWords3.Count
        Else
            intWord3Count = 1
        End If

        Dim intTotalCombinations As Integer

        If arrWords1.Count = 0 Or (arrWords2.Count = 0 And arrWords3.Count > 0) Then
            intTotalCombinations = 0
        Else
            intTotalCombinations = intWord1Count * intWord2Count * intWord3Count
        End If

        lblTotalCombinations.Text = intTotalCombinations & " total combinations"

    End Sub

    Private Sub radSeperatorCustom_CheckedChanged(sender As Object, e As EventArgs) Handles radSeperatorCustom.CheckedChanged

        ' The custom box is shown only while its button is checked; its text is kept when it is
        ' hidden but is not used unless Custom is chosen.
        If radSeperatorCustom.Checked = True Then
            txtCustom.Visible = True
            WaitMilliseconds(100)
            txtCustom.Focus()
        Else
            txtCustom.Visible = False
        End If

    End Sub

End Class
