<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnCalculate_BlogAssistant = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExampleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.picBottomAd = New System.Windows.Forms.PictureBox()
        Me.picRightAd = New System.Windows.Forms.PictureBox()
        Me.picLeftAd = New System.Windows.Forms.PictureBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtCallToAction = New System.Windows.Forms.TextBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.lblCallToAction = New System.Windows.Forms.Label()
        Me.txtConclusion = New System.Windows.Forms.TextBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblConclusion = New System.Windows.Forms.Label()
        Me.lblIntroduction = New System.Windows.Forms.Label()
        Me.txtSubheadings = New System.Windows.Forms.TextBox()
        Me.txtIntroduction = New System.Windows.Forms.TextBox()
        Me.lblSubheadings = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblTotalWordCount = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblKeywordOccurrence = New System.Windows.Forms.Label()
        Me.lblKeywordDensity = New System.Windows.Forms.Label()
        Me.txtText = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnCalculate_DensityAnalyzer = New System.Windows.Forms.Button()
        Me.txtKeyword = New System.Windows.Forms.TextBox()
        Me.lblKeyword = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtCustom = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.radWrapInQuotes = New System.Windows.Forms.RadioButton()
        Me.radWrapInBrackets = New System.Windows.Forms.RadioButton()
        Me.radWrapInNothing = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.radSeperatorSpace = New System.Windows.Forms.RadioButton()
        Me.radSeperatorMinus = New System.Windows.Forms.RadioButton()
        Me.radSeperatorPlus = New System.Windows.Forms.RadioButton()
        Me.radSeperatorCustom = New System.Windows.Forms.RadioButton()
        Me.radSeperatorNothing = New System.Windows.Forms.RadioButton()
        Me.txtWords3 = New System.Windows.Forms.TextBox()
        Me.txtWords2 = New System.Windows.Forms.TextBox()
        Me.txtWords1 = New System.Windows.Forms.TextBox()
        Me.txtCombinations = New System.Windows.Forms.TextBox()
        Me.lblTotalCombinations = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnGenerate_KeywordTool = New System.Windows.Forms.Button()
        Me.txtDummy = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.picBottomAd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRightAd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLeftAd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCalculate_BlogAssistant
        '
        Me.btnCalculate_BlogAssistant.BackColor = System.Drawing.Color.LightGreen
        Me.btnCalculate_BlogAssistant.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.btnCalculate_BlogAssistant.Location = New System.Drawing.Point(294, 433)
        Me.btnCalculate_BlogAssistant.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCalculate_BlogAssistant.Name = "btnCalculate_BlogAssistant"
        Me.btnCalculate_BlogAssistant.Size = New System.Drawing.Size(133, 36)
        Me.btnCalculate_BlogAssistant.TabIndex = 5
        Me.btnCalculate_BlogAssistant.Text = "GENERATE"
        Me.btnCalculate_BlogAssistant.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ExampleToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1089, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ExampleToolStripMenuItem
        '
        Me.ExampleToolStripMenuItem.Name = "ExampleToolStripMenuItem"
        Me.ExampleToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.ExampleToolStripMenuItem.Text = "Example"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'picBottomAd
        '
        Me.picBottomAd.Location = New System.Drawing.Point(181, 545)
        Me.picBottomAd.Name = "picBottomAd"
        Me.picBottomAd.Size = New System.Drawing.Size(728, 90)
        Me.picBottomAd.TabIndex = 438
        Me.picBottomAd.TabStop = False
        '
        'picRightAd
        '
        Me.picRightAd.Location = New System.Drawing.Point(919, 35)
        Me.picRightAd.Name = "picRightAd"
        Me.picRightAd.Size = New System.Drawing.Size(160, 600)
        Me.picRightAd.TabIndex = 439
        Me.picRightAd.TabStop = False
        '
        'picLeftAd
        '
        Me.picLeftAd.Location = New System.Drawing.Point(11, 35)
        Me.picLeftAd.Name = "picLeftAd"
        Me.picLeftAd.Size = New System.Drawing.Size(160, 600)
        Me.picLeftAd.TabIndex = 440
        Me.picLeftAd.TabStop = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.TabControl1)
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(181, 34)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(728, 510)
        Me.pnlMain.TabIndex = 441
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(728, 510)
        Me.TabControl1.TabIndex = 28
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.txtCallToAction)
        Me.TabPage1.Controls.Add(Me.txtTitle)
        Me.TabPage1.Controls.Add(Me.lblCallToAction)
        Me.TabPage1.Controls.Add(Me.btnCalculate_BlogAssistant)
        Me.TabPage1.Controls.Add(Me.txtConclusion)
        Me.TabPage1.Controls.Add(Me.lblTitle)
        Me.TabPage1.Controls.Add(Me.lblConclusion)
        Me.TabPage1.Controls.Add(Me.lblIntroduction)
        Me.TabPage1.Controls.Add(Me.txtSubheadings)
        Me.TabPage1.Controls.Add(Me.txtIntroduction)
        Me.TabPage1.Controls.Add(Me.lblSubheadings)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(720, 480)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Blog Assistant   "
        '
        'txtCallToAction
        '
        Me.txtCallToAction.Location = New System.Drawing.Point(45, 362)
        Me.txtCallToAction.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCallToAction.Multiline = True
        Me.txtCallToAction.Name = "txtCallToAction"
        Me.txtCallToAction.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCallToAction.Size = New System.Drawing.Size(633, 58)
        Me.txtCallToAction.TabIndex = 4
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(45, 30)
        Me.txtTitle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTitle.Size = New System.Drawing.Size(633, 58)
        Me.txtTitle.TabIndex = 0
        '
        'lblCallToAction
        '
        Me.lblCallToAction.AutoSize = True
        Me.lblCallToAction.Location = New System.Drawing.Point(42, 341)
        Me.lblCallToAction.Name = "lblCallToAction"
        Me.lblCallToAction.Size = New System.Drawing.Size(99, 17)
        Me.lblCallToAction.TabIndex = 27
        Me.lblCallToAction.Text = "Call To Action:"
        '
        'txtConclusion
        '
        Me.txtConclusion.Location = New System.Drawing.Point(45, 279)
        Me.txtConclusion.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtConclusion.Multiline = True
        Me.txtConclusion.Name = "txtConclusion"
        Me.txtConclusion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtConclusion.Size = New System.Drawing.Size(633, 58)
        Me.txtConclusion.TabIndex = 3
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(42, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(38, 17)
        Me.lblTitle.TabIndex = 19
        Me.lblTitle.Text = "Title:"
        '
        'lblConclusion
        '
        Me.lblConclusion.AutoSize = True
        Me.lblConclusion.Location = New System.Drawing.Point(42, 258)
        Me.lblConclusion.Name = "lblConclusion"
        Me.lblConclusion.Size = New System.Drawing.Size(85, 17)
        Me.lblConclusion.TabIndex = 25
        Me.lblConclusion.Text = "Conclusion:"
        '
        'lblIntroduction
        '
        Me.lblIntroduction.AutoSize = True
        Me.lblIntroduction.Location = New System.Drawing.Point(42, 92)
        Me.lblIntroduction.Name = "lblIntroduction"
        Me.lblIntroduction.Size = New System.Drawing.Size(87, 17)
        Me.lblIntroduction.TabIndex = 21
        Me.lblIntroduction.Text = "Introduction:"
        '
        'txtSubheadings
        '
        Me.txtSubheadings.Location = New System.Drawing.Point(45, 196)
        Me.txtSubheadings.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSubheadings.Multiline = True
        Me.txtSubheadings.Name = "txtSubheadings"
        Me.txtSubheadings.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSubheadings.Size = New System.Drawing.Size(633, 58)
        Me.txtSubheadings.TabIndex = 2
        '
        'txtIntroduction
        '
        Me.txtIntroduction.Location = New System.Drawing.Point(45, 113)
        Me.txtIntroduction.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIntroduction.Multiline = True
        Me.txtIntroduction.Name = "txtIntroduction"
        Me.txtIntroduction.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIntroduction.Size = New System.Drawing.Size(633, 58)
        Me.txtIntroduction.TabIndex = 1
        '
        'lblSubheadings
        '
        Me.lblSubheadings.AutoSize = True
        Me.lblSubheadings.Location = New System.Drawing.Point(42, 175)
        Me.lblSubheadings.Name = "lblSubheadings"
        Me.lblSubheadings.Size = New System.Drawing.Size(97, 17)
        Me.lblSubheadings.TabIndex = 23
        Me.lblSubheadings.Text = "Subheadings:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.txtText)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.btnCalculate_DensityAnalyzer)
        Me.TabPage2.Controls.Add(Me.txtKeyword)
        Me.TabPage2.Controls.Add(Me.lblKeyword)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(720, 480)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "   Density Analyzer   "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.lblTotalWordCount)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblKeywordOccurrence)
        Me.GroupBox1.Controls.Add(Me.lblKeywordDensity)
        Me.GroupBox1.Location = New System.Drawing.Point(224, 328)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(272, 137)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 17)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Total Word Count:"
        '
        'lblTotalWordCount
        '
        Me.lblTotalWordCount.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalWordCount.Location = New System.Drawing.Point(131, 96)
        Me.lblTotalWordCount.Name = "lblTotalWordCount"
        Me.lblTotalWordCount.Size = New System.Drawing.Size(119, 19)
        Me.lblTotalWordCount.TabIndex = 37
        Me.lblTotalWordCount.Text = "0"
        Me.lblTotalWordCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(151, 17)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Keyword Occurrence:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 17)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Keyword Density:"
        '
        'lblKeywordOccurrence
        '
        Me.lblKeywordOccurrence.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeywordOccurrence.Location = New System.Drawing.Point(131, 63)
        Me.lblKeywordOccurrence.Name = "lblKeywordOccurrence"
        Me.lblKeywordOccurrence.Size = New System.Drawing.Size(119, 19)
        Me.lblKeywordOccurrence.TabIndex = 35
        Me.lblKeywordOccurrence.Text = "0"
        Me.lblKeywordOccurrence.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKeywordDensity
        '
        Me.lblKeywordDensity.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeywordDensity.Location = New System.Drawing.Point(131, 30)
        Me.lblKeywordDensity.Name = "lblKeywordDensity"
        Me.lblKeywordDensity.Size = New System.Drawing.Size(119, 19)
        Me.lblKeywordDensity.TabIndex = 33
        Me.lblKeywordDensity.Text = "0%"
        Me.lblKeywordDensity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtText
        '
        Me.txtText.Location = New System.Drawing.Point(45, 94)
        Me.txtText.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtText.Multiline = True
        Me.txtText.Name = "txtText"
        Me.txtText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtText.Size = New System.Drawing.Size(633, 155)
        Me.txtText.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(42, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 17)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Paste Text:"
        '
        'btnCalculate_DensityAnalyzer
        '
        Me.btnCalculate_DensityAnalyzer.BackColor = System.Drawing.Color.LightGreen
        Me.btnCalculate_DensityAnalyzer.Location = New System.Drawing.Point(294, 275)
        Me.btnCalculate_DensityAnalyzer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCalculate_DensityAnalyzer.Name = "btnCalculate_DensityAnalyzer"
        Me.btnCalculate_DensityAnalyzer.Size = New System.Drawing.Size(133, 36)
        Me.btnCalculate_DensityAnalyzer.TabIndex = 2
        Me.btnCalculate_DensityAnalyzer.Text = "CALCULATE"
        Me.btnCalculate_DensityAnalyzer.UseVisualStyleBackColor = False
        '
        'txtKeyword
        '
        Me.txtKeyword.Location = New System.Drawing.Point(45, 36)
        Me.txtKeyword.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKeyword.Name = "txtKeyword"
        Me.txtKeyword.Size = New System.Drawing.Size(326, 25)
        Me.txtKeyword.TabIndex = 0
        '
        'lblKeyword
        '
        Me.lblKeyword.AutoSize = True
        Me.lblKeyword.Location = New System.Drawing.Point(42, 15)
        Me.lblKeyword.Name = "lblKeyword"
        Me.lblKeyword.Size = New System.Drawing.Size(108, 17)
        Me.lblKeyword.TabIndex = 35
        Me.lblKeyword.Text = "Enter Keyword:"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.txtCustom)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.radSeperatorSpace)
        Me.TabPage3.Controls.Add(Me.radSeperatorMinus)
        Me.TabPage3.Controls.Add(Me.radSeperatorPlus)
        Me.TabPage3.Controls.Add(Me.radSeperatorCustom)
        Me.TabPage3.Controls.Add(Me.radSeperatorNothing)
        Me.TabPage3.Controls.Add(Me.txtWords3)
        Me.TabPage3.Controls.Add(Me.txtWords2)
        Me.TabPage3.Controls.Add(Me.txtWords1)
        Me.TabPage3.Controls.Add(Me.txtCombinations)
        Me.TabPage3.Controls.Add(Me.lblTotalCombinations)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.btnGenerate_KeywordTool)
        Me.TabPage3.Controls.Add(Me.txtDummy)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(720, 480)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "   Keyword Tool   "
        '
        'txtCustom
        '
        Me.txtCustom.Location = New System.Drawing.Point(385, 194)
        Me.txtCustom.Name = "txtCustom"
        Me.txtCustom.Size = New System.Drawing.Size(24, 25)
        Me.txtCustom.TabIndex = 9
        Me.txtCustom.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.radWrapInQuotes)
        Me.Panel1.Controls.Add(Me.radWrapInBrackets)
        Me.Panel1.Controls.Add(Me.radWrapInNothing)
        Me.Panel1.Location = New System.Drawing.Point(509, 182)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(198, 52)
        Me.Panel1.TabIndex = 73
        '
        'radWrapInQuotes
        '
        Me.radWrapInQuotes.Appearance = System.Windows.Forms.Appearance.Button
        Me.radWrapInQuotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.radWrapInQuotes.FlatAppearance.BorderSize = 0
        Me.radWrapInQuotes.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGray
        Me.radWrapInQuotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radWrapInQuotes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radWrapInQuotes.Location = New System.Drawing.Point(66, 11)
        Me.radWrapInQuotes.Name = "radWrapInQuotes"
        Me.radWrapInQuotes.Size = New System.Drawing.Size(60, 27)
        Me.radWrapInQuotes.TabIndex = 1
        Me.radWrapInQuotes.Text = """ """
        Me.radWrapInQuotes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.radWrapInQuotes.UseVisualStyleBackColor = False
        '
        'radWrapInBrackets
        '
        Me.radWrapInBrackets.Appearance = System.Windows.Forms.Appearance.Button
        Me.radWrapInBrackets.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.radWrapInBrackets.FlatAppearance.BorderSize = 0
        Me.radWrapInBrackets.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGray
        Me.radWrapInBrackets.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radWrapInBrackets.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radWrapInBrackets.Location = New System.Drawing.Point(125, 11)
        Me.radWrapInBrackets.Name = "radWrapInBrackets"
        Me.radWrapInBrackets.Size = New System.Drawing.Size(60, 27)
        Me.radWrapInBrackets.TabIndex = 2
        Me.radWrapInBrackets.Text = "[ ]"
        Me.radWrapInBrackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.radWrapInBrackets.UseVisualStyleBackColor = False
        '
        'radWrapInNothing
        '
        Me.radWrapInNothing.Appearance = System.Windows.Forms.Appearance.Button
        Me.radWrapInNothing.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.radWrapInNothing.Checked = True
        Me.radWrapInNothing.FlatAppearance.BorderSize = 0
        Me.radWrapInNothing.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGray
        Me.radWrapInNothing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radWrapInNothing.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radWrapInNothing.Location = New System.Drawing.Point(7, 11)
        Me.radWrapInNothing.Name = "radWrapInNothing"
        Me.radWrapInNothing.Size = New System.Drawing.Size(60, 27)
        Me.radWrapInNothing.TabIndex = 0
        Me.radWrapInNothing.TabStop = True
        Me.radWrapInNothing.Text = "Nothing"
        Me.radWrapInNothing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.radWrapInNothing.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(456, 199)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Wrap in:"
        '
        'radSeperatorSpace
        '
        Me.radSeperatorSpace.Appearance = System.Windows.Forms.Appearance.Button
        Me.radSeperatorSpace.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.radSeperatorSpace.Checked = True
        Me.radSeperatorSpace.FlatAppearance.BorderSize = 0
        Me.radSeperatorSpace.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGray
        Me.radSeperatorSpace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radSeperatorSpace.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radSeperatorSpace.Location = New System.Drawing.Point(143, 193)
        Me.radSeperatorSpace.Name = "radSeperatorSpace"
        Me.radSeperatorSpace.Size = New System.Drawing.Size(60, 27)
        Me.radSeperatorSpace.TabIndex = 5
        Me.radSeperatorSpace.TabStop = True
        Me.radSeperatorSpace.Text = "Space"
        Me.radSeperatorSpace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.radSeperatorSpace.UseVisualStyleBackColor = False
        '
        'radSeperatorMinus
        '
        Me.radSeperatorMinus.Appearance = System.Windows.Forms.Appearance.Button
        Me.radSeperatorMinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.radSeperatorMinus.FlatAppearance.BorderSize = 0
        Me.radSeperatorMinus.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGray
        Me.radSeperatorMinus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radSeperatorMinus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radSeperatorMinus.Location = New System.Drawing.Point(202, 193)
        Me.radSeperatorMinus.Name = "radSeperatorMinus"
        Me.radSeperatorMinus.Size = New System.Drawing.Size(60, 27)
        Me.radSeperatorMinus.TabIndex = 6
        Me.radSeperatorMinus.Text = "Minus"
        Me.radSeperatorMinus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.radSeperatorMinus.UseVisualStyleBackColor = False
        '
        'radSeperatorPlus
        '
        Me.radSeperatorPlus.Appearance = System.Windows.Forms.Appearance.Button
        Me.radSeperatorPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.radSeperatorPlus.FlatAppearance.BorderSize = 0
        Me.radSeperatorPlus.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGray
        Me.radSeperatorPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radSeperatorPlus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radSeperatorPlus.Location = New System.Drawing.Point(261, 193)
        Me.radSeperatorPlus.Name = "radSeperatorPlus"
        Me.radSeperatorPlus.Size = New System.Drawing.Size(60, 27)
        Me.radSeperatorPlus.TabIndex = 7
        Me.radSeperatorPlus.Text = "Plus"
        Me.radSeperatorPlus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.radSeperatorPlus.UseVisualStyleBackColor = False
        '
        'radSeperatorCustom
        '
        Me.radSeperatorCustom.Appearance = System.Windows.Forms.Appearance.Button
        Me.radSeperatorCustom.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.radSeperatorCustom.FlatAppearance.BorderSize = 0
        Me.radSeperatorCustom.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGray
        Me.radSeperatorCustom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radSeperatorCustom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radSeperatorCustom.Location = New System.Drawing.Point(320, 193)
        Me.radSeperatorCustom.Name = "radSeperatorCustom"
        Me.radSeperatorCustom.Size = New System.Drawing.Size(60, 27)
        Me.radSeperatorCustom.TabIndex = 8
        Me.radSeperatorCustom.Text = "Custom"
        Me.radSeperatorCustom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.radSeperatorCustom.UseVisualStyleBackColor = False
        '
        'radSeperatorNothing
        '
        Me.radSeperatorNothing.Appearance = System.Windows.Forms.Appearance.Button
        Me.radSeperatorNothing.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.radSeperatorNothing.FlatAppearance.BorderSize = 0
        Me.radSeperatorNothing.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGray
        Me.radSeperatorNothing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radSeperatorNothing.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radSeperatorNothing.Location = New System.Drawing.Point(84, 193)
        Me.radSeperatorNothing.Name = "radSeperatorNothing"
        Me.radSeperatorNothing.Size = New System.Drawing.Size(60, 27)
        Me.radSeperatorNothing.TabIndex = 4
        Me.radSeperatorNothing.Text = "Nothing"
        Me.radSeperatorNothing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.radSeperatorNothing.UseVisualStyleBackColor = False
        '
        'txtWords3
        '
        Me.txtWords3.ForeColor = System.Drawing.Color.DarkGray
        Me.txtWords3.Location = New System.Drawing.Point(491, 15)
        Me.txtWords3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWords3.Multiline = True
        Me.txtWords3.Name = "txtWords3"
        Me.txtWords3.Size = New System.Drawing.Size(203, 158)
        Me.txtWords3.TabIndex = 2
        Me.txtWords3.Text = "Enter keywords here"
        '
        'txtWords2
        '
        Me.txtWords2.ForeColor = System.Drawing.Color.DarkGray
        Me.txtWords2.Location = New System.Drawing.Point(254, 15)
        Me.txtWords2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWords2.Multiline = True
        Me.txtWords2.Name = "txtWords2"
        Me.txtWords2.Size = New System.Drawing.Size(203, 158)
        Me.txtWords2.TabIndex = 1
        Me.txtWords2.Text = "Enter keywords here"
        '
        'txtWords1
        '
        Me.txtWords1.ForeColor = System.Drawing.Color.DarkGray
        Me.txtWords1.Location = New System.Drawing.Point(17, 15)
        Me.txtWords1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWords1.Multiline = True
        Me.txtWords1.Name = "txtWords1"
        Me.txtWords1.Size = New System.Drawing.Size(203, 158)
        Me.txtWords1.TabIndex = 0
        Me.txtWords1.Text = "Enter keywords here"
        '
        'txtCombinations
        '
        Me.txtCombinations.Location = New System.Drawing.Point(106, 326)
        Me.txtCombinations.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCombinations.Multiline = True
        Me.txtCombinations.Name = "txtCombinations"
        Me.txtCombinations.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCombinations.Size = New System.Drawing.Size(497, 137)
        Me.txtCombinations.TabIndex = 12
        '
        'lblTotalCombinations
        '
        Me.lblTotalCombinations.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCombinations.Location = New System.Drawing.Point(156, 235)
        Me.lblTotalCombinations.Name = "lblTotalCombinations"
        Me.lblTotalCombinations.Size = New System.Drawing.Size(397, 30)
        Me.lblTotalCombinations.TabIndex = 63
        Me.lblTotalCombinations.Text = "0 total combinations"
        Me.lblTotalCombinations.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 199)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Separator:"
        '
        'btnGenerate_KeywordTool
        '
        Me.btnGenerate_KeywordTool.BackColor = System.Drawing.Color.LightGreen
        Me.btnGenerate_KeywordTool.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.btnGenerate_KeywordTool.Location = New System.Drawing.Point(288, 275)
        Me.btnGenerate_KeywordTool.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnGenerate_KeywordTool.Name = "btnGenerate_KeywordTool"
        Me.btnGenerate_KeywordTool.Size = New System.Drawing.Size(133, 36)
        Me.btnGenerate_KeywordTool.TabIndex = 11
        Me.btnGenerate_KeywordTool.Text = "GENERATE"
        Me.btnGenerate_KeywordTool.UseVisualStyleBackColor = False
        '
        'txtDummy
        '
        Me.txtDummy.Location = New System.Drawing.Point(509, 364)
        Me.txtDummy.Name = "txtDummy"
        Me.txtDummy.Size = New System.Drawing.Size(34, 25)
        Me.txtDummy.TabIndex = 59
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1089, 645)
        Me.Controls.Add(Me.picLeftAd)
        Me.Controls.Add(Me.picRightAd)
        Me.Controls.Add(Me.picBottomAd)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Blog Equalizer"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.picBottomAd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRightAd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLeftAd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalculate_BlogAssistant As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents picBottomAd As PictureBox
    Friend WithEvents picRightAd As PictureBox
    Friend WithEvents picLeftAd As PictureBox
    Friend WithEvents pnlMain As Panel
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txtTitle As TextBox
    Friend WithEvents lblTitle As Label
    Friend WithEvents txtCallToAction As TextBox
    Friend WithEvents lblCallToAction As Label
    Friend WithEvents txtConclusion As TextBox
    Friend WithEvents lblConclusion As Label
    Friend WithEvents txtSubheadings As TextBox
    Friend WithEvents lblSubheadings As Label
    Friend WithEvents txtIntroduction As TextBox
    Friend WithEvents lblIntroduction As Label
    Friend WithEvents ExampleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents lblTotalWordCount As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblKeywordOccurrence As Label
    Friend WithEvents lblKeywordDensity As Label
    Friend WithEvents txtText As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents btnCalculate_DensityAnalyzer As Button
    Friend WithEvents txtKeyword As TextBox
    Friend WithEvents lblKeyword As Label
    Friend WithEvents txtCustom As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents radWrapInQuotes As RadioButton
    Friend WithEvents radWrapInBrackets As RadioButton
    Friend WithEvents radWrapInNothing As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents radSeperatorSpace As RadioButton
    Friend WithEvents radSeperatorMinus As RadioButton
    Friend WithEvents radSeperatorPlus As RadioButton
    Friend WithEvents radSeperatorCustom As RadioButton
    Friend WithEvents radSeperatorNothing As RadioButton
    Friend WithEvents txtWords3 As TextBox
    Friend WithEvents txtWords2 As TextBox
    Friend WithEvents txtWords1 As TextBox
    Friend WithEvents txtCombinations As TextBox
    Friend WithEvents lblTotalCombinations As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnGenerate_KeywordTool As Button
    Friend WithEvents txtDummy As TextBox
End Class
