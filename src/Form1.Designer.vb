<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnGenerate_EarningsGenerator = New System.Windows.Forms.Button()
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
        Me.btnSave_EarningsGenerator = New System.Windows.Forms.Button()
        Me.txtEmailAddress_EarningsGenerator = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDomainName_EarningsGenerator = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtResult_EarningsGenerator = New System.Windows.Forms.TextBox()
        Me.txtTodaysDate_EarningsGenerator = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDummy = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btnSave_PrivacyGenerator = New System.Windows.Forms.Button()
        Me.txtEmailAddress_PrivacyGenerator = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDomainName_PrivacyGenerator = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtResult_PrivacyGenerator = New System.Windows.Forms.TextBox()
        Me.txtTodaysDate_PrivacyGenerator = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnGenerate_PrivacyGenerator = New System.Windows.Forms.Button()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.btnSave_TermsGenerator = New System.Windows.Forms.Button()
        Me.txtEmailAddress_TermsGenerator = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtDomainName_TermsGenerator = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtResult_TermsGenerator = New System.Windows.Forms.TextBox()
        Me.txtTodaysDate_TermsGenerator = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnGenerate_TermsGenerator = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.picBottomAd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRightAd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLeftAd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnGenerate_EarningsGenerator
        '
        Me.btnGenerate_EarningsGenerator.BackColor = System.Drawing.Color.LightGreen
        Me.btnGenerate_EarningsGenerator.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.btnGenerate_EarningsGenerator.Location = New System.Drawing.Point(293, 135)
        Me.btnGenerate_EarningsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnGenerate_EarningsGenerator.Name = "btnGenerate_EarningsGenerator"
        Me.btnGenerate_EarningsGenerator.Size = New System.Drawing.Size(133, 36)
        Me.btnGenerate_EarningsGenerator.TabIndex = 3
        Me.btnGenerate_EarningsGenerator.Text = "GENERATE"
        Me.btnGenerate_EarningsGenerator.UseVisualStyleBackColor = False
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
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ExampleToolStripMenuItem
        '
        Me.ExampleToolStripMenuItem.Name = "ExampleToolStripMenuItem"
        Me.ExampleToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.ExampleToolStripMenuItem.Text = "Example"
        Me.ExampleToolStripMenuItem.Visible = False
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
        'btnSave_EarningsGenerator
        '
        Me.btnSave_EarningsGenerator.BackColor = System.Drawing.Color.LightGreen
        Me.btnSave_EarningsGenerator.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.btnSave_EarningsGenerator.Location = New System.Drawing.Point(293, 423)
        Me.btnSave_EarningsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSave_EarningsGenerator.Name = "btnSave_EarningsGenerator"
        Me.btnSave_EarningsGenerator.Size = New System.Drawing.Size(133, 36)
        Me.btnSave_EarningsGenerator.TabIndex = 5
        Me.btnSave_EarningsGenerator.Text = "SAVE"
        Me.btnSave_EarningsGenerator.UseVisualStyleBackColor = False
        '
        'txtEmailAddress_EarningsGenerator
        '
        Me.txtEmailAddress_EarningsGenerator.Location = New System.Drawing.Point(340, 88)
        Me.txtEmailAddress_EarningsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtEmailAddress_EarningsGenerator.Name = "txtEmailAddress_EarningsGenerator"
        Me.txtEmailAddress_EarningsGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEmailAddress_EarningsGenerator.Size = New System.Drawing.Size(174, 25)
        Me.txtEmailAddress_EarningsGenerator.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(228, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 17)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Email Address:"
        '
        'txtDomainName_EarningsGenerator
        '
        Me.txtDomainName_EarningsGenerator.Location = New System.Drawing.Point(340, 55)
        Me.txtDomainName_EarningsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDomainName_EarningsGenerator.Name = "txtDomainName_EarningsGenerator"
        Me.txtDomainName_EarningsGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDomainName_EarningsGenerator.Size = New System.Drawing.Size(174, 25)
        Me.txtDomainName_EarningsGenerator.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(228, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Domain Name:"
        '
        'txtResult_EarningsGenerator
        '
        Me.txtResult_EarningsGenerator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_EarningsGenerator.Location = New System.Drawing.Point(44, 194)
        Me.txtResult_EarningsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtResult_EarningsGenerator.Multiline = True
        Me.txtResult_EarningsGenerator.Name = "txtResult_EarningsGenerator"
        Me.txtResult_EarningsGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResult_EarningsGenerator.Size = New System.Drawing.Size(633, 210)
        Me.txtResult_EarningsGenerator.TabIndex = 4
        '
        'txtTodaysDate_EarningsGenerator
        '
        Me.txtTodaysDate_EarningsGenerator.Location = New System.Drawing.Point(340, 22)
        Me.txtTodaysDate_EarningsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTodaysDate_EarningsGenerator.Name = "txtTodaysDate_EarningsGenerator"
        Me.txtTodaysDate_EarningsGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTodaysDate_EarningsGenerator.Size = New System.Drawing.Size(174, 25)
        Me.txtTodaysDate_EarningsGenerator.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(228, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 17)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Today's Date:"
        '
        'txtDummy
        '
        Me.txtDummy.Location = New System.Drawing.Point(272, 242)
        Me.txtDummy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDummy.Name = "txtDummy"
        Me.txtDummy.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDummy.Size = New System.Drawing.Size(52, 25)
        Me.txtDummy.TabIndex = 0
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
        Me.TabControl1.TabIndex = 33
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.btnSave_EarningsGenerator)
        Me.TabPage1.Controls.Add(Me.txtEmailAddress_EarningsGenerator)
        Me.TabPage1.Controls.Add(Me.btnGenerate_EarningsGenerator)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtTodaysDate_EarningsGenerator)
        Me.TabPage1.Controls.Add(Me.txtDomainName_EarningsGenerator)
        Me.TabPage1.Controls.Add(Me.txtResult_EarningsGenerator)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtDummy)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(720, 480)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Earnings Generator   "
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.btnSave_PrivacyGenerator)
        Me.TabPage2.Controls.Add(Me.txtEmailAddress_PrivacyGenerator)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.txtDomainName_PrivacyGenerator)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.txtResult_PrivacyGenerator)
        Me.TabPage2.Controls.Add(Me.txtTodaysDate_PrivacyGenerator)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.btnGenerate_PrivacyGenerator)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(720, 480)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "   Privacy Generator   "
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.btnSave_TermsGenerator)
        Me.TabPage3.Controls.Add(Me.txtEmailAddress_TermsGenerator)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.txtDomainName_TermsGenerator)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.txtResult_TermsGenerator)
        Me.TabPage3.Controls.Add(Me.txtTodaysDate_TermsGenerator)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.btnGenerate_TermsGenerator)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(720, 480)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "   Terms Generator   "
        '
        'btnSave_PrivacyGenerator
        '
        Me.btnSave_PrivacyGenerator.BackColor = System.Drawing.Color.LightGreen
        Me.btnSave_PrivacyGenerator.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.btnSave_PrivacyGenerator.Location = New System.Drawing.Point(293, 423)
        Me.btnSave_PrivacyGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSave_PrivacyGenerator.Name = "btnSave_PrivacyGenerator"
        Me.btnSave_PrivacyGenerator.Size = New System.Drawing.Size(133, 36)
        Me.btnSave_PrivacyGenerator.TabIndex = 42
        Me.btnSave_PrivacyGenerator.Text = "SAVE"
        Me.btnSave_PrivacyGenerator.UseVisualStyleBackColor = False
        '
        'txtEmailAddress_PrivacyGenerator
        '
        Me.txtEmailAddress_PrivacyGenerator.Location = New System.Drawing.Point(340, 88)
        Me.txtEmailAddress_PrivacyGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtEmailAddress_PrivacyGenerator.Name = "txtEmailAddress_PrivacyGenerator"
        Me.txtEmailAddress_PrivacyGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEmailAddress_PrivacyGenerator.Size = New System.Drawing.Size(174, 25)
        Me.txtEmailAddress_PrivacyGenerator.TabIndex = 36
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(228, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 17)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Email Address:"
        '
        'txtDomainName_PrivacyGenerator
        '
        Me.txtDomainName_PrivacyGenerator.Location = New System.Drawing.Point(340, 55)
        Me.txtDomainName_PrivacyGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDomainName_PrivacyGenerator.Name = "txtDomainName_PrivacyGenerator"
        Me.txtDomainName_PrivacyGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDomainName_PrivacyGenerator.Size = New System.Drawing.Size(174, 25)
        Me.txtDomainName_PrivacyGenerator.TabIndex = 35
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(228, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 17)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Domain Name:"
        '
        'txtResult_PrivacyGenerator
        '
        Me.txtResult_PrivacyGenerator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_PrivacyGenerator.Location = New System.Drawing.Point(44, 194)
        Me.txtResult_PrivacyGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtResult_PrivacyGenerator.Multiline = True
        Me.txtResult_PrivacyGenerator.Name = "txtResult_PrivacyGenerator"
        Me.txtResult_PrivacyGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResult_PrivacyGenerator.Size = New System.Drawing.Size(633, 210)
        Me.txtResult_PrivacyGenerator.TabIndex = 38
        '
        'txtTodaysDate_PrivacyGenerator
        '
        Me.txtTodaysDate_PrivacyGenerator.Location = New System.Drawing.Point(340, 22)
        Me.txtTodaysDate_PrivacyGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTodaysDate_PrivacyGenerator.Name = "txtTodaysDate_PrivacyGenerator"
        Me.txtTodaysDate_PrivacyGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTodaysDate_PrivacyGenerator.Size = New System.Drawing.Size(174, 25)
        Me.txtTodaysDate_PrivacyGenerator.TabIndex = 34
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(228, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 17)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Today's Date:"
        '
        'btnGenerate_PrivacyGenerator
        '
        Me.btnGenerate_PrivacyGenerator.BackColor = System.Drawing.Color.LightGreen
        Me.btnGenerate_PrivacyGenerator.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.btnGenerate_PrivacyGenerator.Location = New System.Drawing.Point(293, 135)
        Me.btnGenerate_PrivacyGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnGenerate_PrivacyGenerator.Name = "btnGenerate_PrivacyGenerator"
        Me.btnGenerate_PrivacyGenerator.Size = New System.Drawing.Size(133, 36)
        Me.btnGenerate_PrivacyGenerator.TabIndex = 37
        Me.btnGenerate_PrivacyGenerator.Text = "GENERATE"
        Me.btnGenerate_PrivacyGenerator.UseVisualStyleBackColor = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(272, 229)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(52, 25)
        Me.TextBox5.TabIndex = 33
        '
        'btnSave_TermsGenerator
        '
        Me.btnSave_TermsGenerator.BackColor = System.Drawing.Color.LightGreen
        Me.btnSave_TermsGenerator.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.btnSave_TermsGenerator.Location = New System.Drawing.Point(293, 423)
        Me.btnSave_TermsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSave_TermsGenerator.Name = "btnSave_TermsGenerator"
        Me.btnSave_TermsGenerator.Size = New System.Drawing.Size(133, 36)
        Me.btnSave_TermsGenerator.TabIndex = 42
        Me.btnSave_TermsGenerator.Text = "SAVE"
        Me.btnSave_TermsGenerator.UseVisualStyleBackColor = False
        '
        'txtEmailAddress_TermsGenerator
        '
        Me.txtEmailAddress_TermsGenerator.Location = New System.Drawing.Point(340, 88)
        Me.txtEmailAddress_TermsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtEmailAddress_TermsGenerator.Name = "txtEmailAddress_TermsGenerator"
        Me.txtEmailAddress_TermsGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEmailAddress_TermsGenerator.Size = New System.Drawing.Size(174, 25)
        Me.txtEmailAddress_TermsGenerator.TabIndex = 36
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(228, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 17)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Email Address:"
        '
        'txtDomainName_TermsGenerator
        '
        Me.txtDomainName_TermsGenerator.Location = New System.Drawing.Point(340, 55)
        Me.txtDomainName_TermsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDomainName_TermsGenerator.Name = "txtDomainName_TermsGenerator"
        Me.txtDomainName_TermsGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDomainName_TermsGenerator.Size = New System.Drawing.Size(174, 25)
        Me.txtDomainName_TermsGenerator.TabIndex = 35
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(228, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 17)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Domain Name:"
        '
        'txtResult_TermsGenerator
        '
        Me.txtResult_TermsGenerator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult_TermsGenerator.Location = New System.Drawing.Point(44, 194)
        Me.txtResult_TermsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtResult_TermsGenerator.Multiline = True
        Me.txtResult_TermsGenerator.Name = "txtResult_TermsGenerator"
        Me.txtResult_TermsGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResult_TermsGenerator.Size = New System.Drawing.Size(633, 210)
        Me.txtResult_TermsGenerator.TabIndex = 38
        '
        'txtTodaysDate_TermsGenerator
        '
        Me.txtTodaysDate_TermsGenerator.Location = New System.Drawing.Point(340, 22)
        Me.txtTodaysDate_TermsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTodaysDate_TermsGenerator.Name = "txtTodaysDate_TermsGenerator"
        Me.txtTodaysDate_TermsGenerator.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTodaysDate_TermsGenerator.Size = New System.Drawing.Size(174, 25)
        Me.txtTodaysDate_TermsGenerator.TabIndex = 34
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(228, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 17)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Today's Date:"
        '
        'btnGenerate_TermsGenerator
        '
        Me.btnGenerate_TermsGenerator.BackColor = System.Drawing.Color.LightGreen
        Me.btnGenerate_TermsGenerator.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.btnGenerate_TermsGenerator.Location = New System.Drawing.Point(293, 135)
        Me.btnGenerate_TermsGenerator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnGenerate_TermsGenerator.Name = "btnGenerate_TermsGenerator"
        Me.btnGenerate_TermsGenerator.Size = New System.Drawing.Size(133, 36)
        Me.btnGenerate_TermsGenerator.TabIndex = 37
        Me.btnGenerate_TermsGenerator.Text = "GENERATE"
        Me.btnGenerate_TermsGenerator.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(272, 229)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(52, 25)
        Me.TextBox1.TabIndex = 33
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
        Me.Text = "Website Equalizer"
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
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnGenerate_EarningsGenerator As Button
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
    Friend WithEvents txtTodaysDate_EarningsGenerator As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtResult_EarningsGenerator As TextBox
    Friend WithEvents ExampleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txtEmailAddress_EarningsGenerator As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtDomainName_EarningsGenerator As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtDummy As TextBox
    Friend WithEvents btnSave_EarningsGenerator As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents btnSave_PrivacyGenerator As Button
    Friend WithEvents txtEmailAddress_PrivacyGenerator As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtDomainName_PrivacyGenerator As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtResult_PrivacyGenerator As TextBox
    Friend WithEvents txtTodaysDate_PrivacyGenerator As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents btnGenerate_PrivacyGenerator As Button
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents btnSave_TermsGenerator As Button
    Friend WithEvents txtEmailAddress_TermsGenerator As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtDomainName_TermsGenerator As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtResult_TermsGenerator As TextBox
    Friend WithEvents txtTodaysDate_TermsGenerator As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents btnGenerate_TermsGenerator As Button
    Friend WithEvents TextBox1 As TextBox
End Class
