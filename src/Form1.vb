' Runs a single window that fills fixed date, domain and email placeholders in three text
' templates (earnings disclaimer, privacy policy, terms of use), shows the results and saves them
' to user-chosen files. On load it reads the title, company name, ad flags, ad links and ad images
' from a resource set file, copies the three templates out of embedded resources into a shared
' application data folder, and sizes the window around whichever ads are shown. Each tab's
' Generate handler reads its template copy from that folder, so the copies must exist before any
' Generate click. Domain and email fields persist through a six-line settings file, saved on close
' and restored on the next load.
Imports System.IO

Public Class Form1

    Dim blnZalnezoMachine As Boolean
    ''' <summary>
    ''' The three ad links are read in Form1_Load and later passed to the shell by the matching
    ''' picture box click handlers.
    ''' </summary>
    Dim strGLOBAL_BottomAdLink As String
    Dim strGLOBAL_LeftAdLink As String
    Dim strGLOBAL_RightAdLink As String
    ''' <summary>
    ''' Read from the resource set on load and handed to the About dialog.
    ''' </summary>
    Dim strCompanyName As String

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The folder path is set here, first, because the template copies, the settings file and
        ' the example file all live under it.
        strProgramDataFolder = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Website Equalizer"
        If Not System.IO.Directory.Exists(strProgramDataFolder) Then
            System.IO.Directory.CreateDirectory(strProgramDataFolder)
        End If

        blnZalnezoMachine = Directory.Exists("C:\Users\devuser\Documents\Visual Studio 2017\Projects\SampleProject")

        Dim strName As String
        Dim blnInsertBottomAd, blnInsertLeftAd, blnInsertRightAd As Boolean
        Dim rsx As System.Resources.ResXResourceSet
        ' Both file names are relative, so they resolve against the process's current working
        ' directory rather than the executable's folder.
        If System.IO.File.Exists("resources.resx") = True Then
            rsx = New System.Resources.ResXResourceSet("Resources.resx")
            strName = rsx.GetString("txtName")
            strCompanyName = rsx.GetString("txtCompanyName")

            ' GetObject returns Object, which is converted to Boolean on assignment; a missing key
            ' yields Nothing, which converts to False and hides that ad.
            blnInsertBottomAd = rsx.GetObject("chkInsertBottomAd")
            strGLOBAL_BottomAdLink = rsx.GetString("txtAdLink728x90")

            blnInsertLeftAd = rsx.GetObject("chkInsertLeftAd")
            blnInsertRightAd = rsx.GetObject("chkInsertRightAd")
            strGLOBAL_LeftAdLink = rsx.GetString("txtAdLink160x600_LEFT")
            strGLOBAL_RightAdLink = rsx.GetString("txtAdLink160x600_RIGHT")

            Me.Text = strName

            ' Each template copy is deleted and then re-extracted on every start, so any edit made
            ' to a copy in the data folder is lost at the next launch; a failed delete is ignored
            ' because FileMode.Create in the extraction overwrites the file anyway.
            If File.Exists(strProgramDataFolder & "\Earnings Generator Template.txt") Then
                Try
                    File.Delete(strProgramDataFolder & "\Earnings Generator Template.txt")
                Catch
                End Try
            End If
            ExtractFileFromResource("Website_Equalizer.Earnings Generator Template.txt", strProgramDataFolder & "\Earnings Generator Template.txt")

            If File.Exists(strProgramDataFolder & "\Privacy Generator Template.txt") Then
                Try
                    File.Delete(strProgramDataFolder & "\Privacy Generator Template.txt")
                Catch
                End Try
            End If
            ExtractFileFromResource("Website_Equalizer.Privacy Generator Template.txt", strProgramDataFolder & "\Privacy Generator Template.txt")

            If File.Exists(strProgramDataFolder & "\Terms Generator Template.txt") Then
                Try
                    File.Delete(strProgramDataFolder & "\Terms Generator Template.txt")
                Catch
                End Try
            End If
            ExtractFileFromResource("Website_Equalizer.Terms Generator Template.txt", strProgramDataFolder & "\Terms Generator Template.txt")

        Else
            MsgBox("Required RESX file is missing. The software will close.", MsgBoxStyle.OkOnly, "Error")
            KillApp()
        End If

        ' Each flag shows its picture box and loads the matching image from the resource set, or
        ' hides the box so it takes no clicks.
        If blnInsertBottomAd Then

            picBottomAd.Visible = True
            picBottomAd.Image = rsx.GetObject("bottom_png", True)

        Else
            picBottomAd.Visible = False
        End If

        If blnInsertLeftAd Then

            picLeftAd.Visible = True
            picLeftAd.Image = rsx.GetObject("left_png", True)

        Else
            picLeftAd.Visible = False
        End If

        If blnInsertRightAd Then

            picRightAd.Visible = True
            picRightAd.Image = rsx.GetObject("right_png", True)

        Else
            picRightAd.Visible = False
        End If

        ' Branches cover seven of the eight flag combinations; all three ads shown falls into the
        ' empty Else and keeps the designer layout. For example, with only the right ad, a
        ' 600-pixel panel and a 160-pixel ad give a width of 600 + 15 + 160 + 15 + 10 = 800.
        If Not blnInsertLeftAd And Not blnInsertRightAd And Not blnInsertBottomAd Then

            pnlMain.Top = 30
            pnlMain.Left = 0
            ' The borders are added so that the client area holds the whole panel.
            Me.Width = pnlMain.Width + Me.Width - Me.ClientSize.Width
            Me.Height = pnlMain.Height + 68

        ElseIf Not blnInsertLeftAd And Not blnInsertRightAd And blnInsertBottomAd Then

            pnlMain.Left = 0
            picBottomAd.Left = 10
            ' With only the bottom ad, the width follows the banner: a 728-pixel banner gives 728
            ' + 35 = 763.
            Me.Width = picBottomAd.Width + 35

        ElseIf blnInsertLeftAd And Not blnInsertRightAd And blnInsertBottomAd Then

            Me.Width = picRightAd.Left + 15

        ElseIf blnInsertLeftAd And Not blnInsertRightAd And Not blnInsertBottomAd Then

            pnlMain.Top = 50
            ' The hidden right ad's left edge marks where the left ad and panel end, so using it
            ' as the width crops the window just before that spot.
            Me.Width = picRightAd.Left
            Me.Height = picLeftAd.Top + picLeftAd.Height + 50

        ElseIf Not blnInsertLeftAd And blnInsertRightAd And Not blnInsertBottomAd Then

            pnlMain.Top = 50
            pnlMain.Left = 0

            picRightAd.Left = pnlMain.Left + pnlMain.Width + 15

            Me.Width = pnlMain.Width + 15 + picRightAd.Width + 15 + 10
            ' The height still comes from the left ad's box even though it is hidden, so the
            ' window keeps the tall-ad height.
            Me.Height = picLeftAd.Top + picLeftAd.Height + 50

        ElseIf Not blnInsertLeftAd And blnInsertRightAd And blnInsertBottomAd Then

            pnlMain.Left = 10
            picRightAd.Left = pnlMain.Left + pnlMain.Width + 10
            picBottomAd.Left = 10

            Me.Width = picBottomAd.Width + 15 + picRightAd.Width + 15 + 15

        ElseIf blnInsertLeftAd And blnInsertRightAd And Not blnInsertBottomAd Then

            pnlMain.Top = 50

        Else

        End If

        ' Settings are restored after the layout, so the saved field text does not depend on which
        ' ads are shown.
        RestoreSettings()
        TabControl1.SelectedIndex = 0

    End Sub

    Private Sub SaveSettings()
        ' Writes exactly six lines in a fixed order (domain then email for earnings, privacy,
        ' terms); RestoreSettings reads them back by index, so both lists must change together.
        ' The date fields are not stored.
        WriteToFile(strProgramDataFolder & "\Settings.txt", False, Join({txtDomainName_EarningsGenerator.Text, txtEmailAddress_EarningsGenerator.Text, txtDomainName_PrivacyGenerator.Text, txtEmailAddress_PrivacyGenerator.Text, txtDomainName_TermsGenerator.Text, txtEmailAddress_TermsGenerator.Text}, vbNewLine), True)
    End Sub

    Private Sub RestoreSettings()
        ' On the first start there is no settings file yet, so the fields stay empty.
        If Not File.Exists(strProgramDataFolder & "\Settings.txt") Then Exit Sub
        ' The file must hold at least six lines, or the indexed reads below throw.
        Dim strSettings() As String = File.ReadAllLines(strProgramDataFolder & "\Settings.txt")
        txtDomainName_EarningsGenerator.Text = strSettings(0)
        txtEmailAddress_EarningsGenerator.Text = strSettings(1)
        txtDomainName_PrivacyGenerator.Text = strSettings(2)
        txtEmailAddress_PrivacyGenerator.Text = strSettings(3)
        txtDomainName_TermsGenerator.Text = strSettings(4)
        txtEmailAddress_TermsGenerator.Text = strSettings(5)
    End Sub

    Private Sub btnGenerate_EarningsGenerator_Click(sender As Object, e As EventArgs) Handles btnGenerate_EarningsGenerator.Click
        ' Fields are checked in the order date, domain, email; the first blank one gets the
        ' message and focus, and nothing is generated.
        If txtTodaysDate_EarningsGenerator.Text.Trim = "" Then
            MsgBox("Please enter the date and try again.")
            txtTodaysDate_EarningsGenerator.Focus()
            Exit Sub
        End If
        If txtDomainName_EarningsGenerator.Text.Trim = "" Then
            MsgBox("Please enter the domain and try again.")
            txtDomainName_EarningsGenerator.Focus()
            Exit Sub
        End If
        If txtEmailAddress_EarningsGenerator.Text.Trim = "" Then
            MsgBox("Please enter the email address and try again.")
            txtEmailAddress_EarningsGenerator.Focus()
            Exit Sub
        End If
        Dim strOutput As String
        strOutput = File.ReadAllText(strProgramDataFolder & "\Earnings Generator Template.txt")
        ' vbTextCompare makes the match case-insensitive, so %date% or %Date% also match; a count
        ' of -1 replaces every occurrence.
        strOutput = Replace(strOutput, "%DATE%", txtTodaysDate_EarningsGenerator.Text, 1, -1, vbTextCompare)
        strOutput = Replace(strOutput, "%DOMAIN%", txtDomainName_EarningsGenerator.Text, 1, -1, vbTextCompare)
        strOutput = Replace(strOutput, "%EMAIL%", txtEmailAddress_EarningsGenerator.Text, 1, -1, vbTextCompare)
        txtResult_EarningsGenerator.Text = strOutput.Trim
    End Sub

    ''' <summary>
    ''' Counts non-overlapping, case-insensitive matches. For "aXaxa" and "xa": the lowered text
    ''' "axaxa" matches at 1 (count 1, next start 3) and at 3 (count 2, next start 5), and the
    ''' search from 5 returns -1, giving 2. An empty search string never moves the position forward,
    ''' so callers must pass a non-empty one.
    ''' </summary>
    Function GetStringOccurences(ByVal sInputStr As String, ByVal sSrchString As String) As Integer

        Dim iStartPos As Integer, iCount As Integer
        Do
            iStartPos = LCase(sInputStr).IndexOf(LCase(sSrchString), iStartPos)
            If iStartPos <> -1 Then
                iCount += 1
                iStartPos = iStartPos + sSrchString.Length
            End If
        Loop While iStartPos <> -1

        Return iCount

    End Function

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Settings are saved before KillApp so the fields reach disk before the process ends.
        SaveSettings()
        KillApp()
    End Sub

    Private Sub PicLeftAd_Click(sender As Object, e As EventArgs) Handles picLeftAd.Click
        ' The link goes to the shell, which opens it with the default handler for its kind, such
        ' as the browser for a web address.
        Process.Start(strGLOBAL_LeftAdLink)
    End Sub

    Private Sub PicBottomAd_Click(sender As Object, e As EventArgs) Handles picBottomAd.Click
        Process.Start(strGLOBAL_BottomAdLink)
    End Sub

    Private Sub PicRightAd_Click(sender As Object, e As EventArgs) Handles picRightAd.Click
        Process.Start(strGLOBAL_RightAdLink)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

        Dim f As New frmAbout
        ' The About dialog receives the company name from the resource set and the current window
        ' title as the software name.
        f.strCompanyName = strCompanyName
        f.strSoftwareName = Me.Text
        f.ShowDialog()

    End Sub

    ''' <summary>
    ''' The resource name must be the full manifest name (root namespace plus file name, as in the
    ''' Load calls). If no such resource exists the stream is Nothing and CopyTo throws.
    ''' FileMode.Create truncates any existing file at the destination.
    ''' </summary>
    Public Sub ExtractFileFromResource(resourceName As String, strDestinationFilename As String)
        Using resFilestream As Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(resourceName)
            Using fileToWriteTo As New FileStream(strDestinationFilename, FileMode.Create, FileAccess.Write)
                resFilestream.CopyTo(fileToWriteTo)
            End Using
        End Using
    End Sub

    Private Sub ExampleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExampleToolStripMenuItem.Click
        ' Opens the file with whatever program the shell associates with .txt files.
        Process.Start(strProgramDataFolder & "\Example.txt")
    End Sub

    Private Sub btnSave_EarningsGenerator_Click(sender As Object, e As EventArgs) Handles btnSave_EarningsGenerator.Click
        ' An empty result box means Generate has not run, or the template produced only
        ' whitespace, which the trim in Generate empties.
        If txtResult_EarningsGenerator.Text = "" Then
            MsgBox("Please generate the earnings disclaimer first before saving.")
            Exit Sub
        End If
        SaveFileDialog1.DefaultExt = "*.txt"
        SaveFileDialog1.Filter = "Text Files|*.txt"
        SaveFileDialog1.FileName = "Earnings Disclaimer.txt"
        ' Any result other than Cancel counts as confirmation. The trimmed text is written, and
        ' the saved file is then opened with its associated program.
        If SaveFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then
            WriteToFile(SaveFileDialog1.FileName, False, txtResult_EarningsGenerator.Text.Trim, True)
            Process.Start(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub btnGenerate_PrivacyGenerator_Click(sender As Object, e As EventArgs) Handles btnGenerate_PrivacyGenerator.Click
        If txtTodaysDate_PrivacyGenerator.Text.Trim = "" Then
            MsgBox("Please enter the date and try again.")
            txtTodaysDate_PrivacyGenerator.Focus()
            Exit Sub
        End If
        If txtDomainName_PrivacyGenerator.Text.Trim = "" Then
            MsgBox("Please enter the domain and try again.")
            txtDomainName_PrivacyGenerator.Focus()
            Exit Sub
        End If
        If txtEmailAddress_PrivacyGenerator.Text.Trim = "" Then
            MsgBox("Please enter the email address and try again.")
            txtEmailAddress_PrivacyGenerator.Focus()
            Exit Sub
        End If

        Dim strOutput As String
        ' Uses the privacy template copied out on load; the placeholder replacement matches the
        ' earnings tab.
        strOutput = File.ReadAllText(strProgramDataFolder & "\Privacy Generator Template.txt")
        strOutput = Replace(strOutput, "%DATE%", txtTodaysDate_PrivacyGenerator.Text, 1, -1, vbTextCompare)
        strOutput = Replace(strOutput, "%DOMAIN%", txtDomainName_PrivacyGenerator.Text, 1, -1, vbTextCompare)
        strOutput = Replace(strOutput, "%EMAIL%", txtEmailAddress_PrivacyGenerator.Text, 1, -1, vbTextCompare)
        txtResult_PrivacyGenerator.Text = strOutput.Trim

    End Sub

    Private Sub btnSave_PrivacyGenerator_Click(sender As Object, e As EventArgs) Handles btnSave_PrivacyGenerator.Click
        If txtResult_PrivacyGenerator.Text = "" Then
            MsgBox("Please generate the privacy policy first before saving.")
            Exit Sub
        End If
        SaveFileDialog1.DefaultExt = "*.txt"
        SaveFileDialog1.Filter = "Text Files|*.txt"
        SaveFileDialog1.FileName = "Privacy Policy.txt"
        If SaveFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then
            ' Saves the privacy result under the same write-then-open steps as the earnings tab.
            WriteToFile(SaveFileDialog1.FileName, False, txtResult_PrivacyGenerator.Text.Trim, True)
            Process.Start(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub btnGenerate_TermsGenerator_Click(sender As Object, e As EventArgs) Handles btnGenerate_TermsGenerator.Click
        If txtTodaysDate_TermsGenerator.Text.Trim = "" Then
            MsgBox("Please enter the date and try again.")
            txtTodaysDate_TermsGenerator.Focus()
            Exit Sub
        End If
        If txtDomainName_TermsGenerator.Text.Trim = "" Then
            MsgBox("Please enter the domain and try again.")
            txtDomainName_TermsGenerator.Focus()
            Exit Sub
        End If
        If txtEmailAddress_TermsGenerator.Text.Trim = "" Then
            MsgBox("Please enter the email address and try again.")
            txtEmailAddress_TermsGenerator.Focus()
            Exit Sub
        End If

        Dim strOutput As String
        ' Reads the terms template copied on load; the placeholders and the case-insensitive
        ' replacement match the other two tabs.
        strOutput = File.ReadAllText(strProgramDataFolder & "\Terms Generator Template.txt")
        strOutput = Replace(strOutput, "%DATE%", txtTodaysDate_TermsGenerator.Text, 1, -1, vbTextCompare)
        strOutput = Replace(strOutput, "%DOMAIN%", txtDomainName_TermsGenerator.Text, 1, -1, vbTextCompare)
        strOutput = Replace(strOutput, "%EMAIL%", txtEmailAddress_TermsGenerator.Text, 1, -1, vbTextCompare)
        txtResult_TermsGenerator.Text = strOutput.Trim
    End Sub

    Private Sub btnSave_TermsGenerator_Click(sender As Object, e As EventArgs) Handles btnSave_TermsGenerator.Click
        If txtResult_TermsGenerator.Text = "" Then
            MsgBox("Please generate the Terms of Use first before saving.")
            Exit Sub
        End If
        SaveFileDialog1.DefaultExt = "*.txt"
        SaveFileDialog1.Filter = "Text Files|*.txt"
        SaveFileDialog1.FileName = "Terms of Use.txt"
        If SaveFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then
            ' The trimmed Terms of Use text is written and then opened, as on the other tabs.
            WriteToFile(SaveFileDialog1.FileName, False, txtResult_TermsGenerator.Text.Trim, True)
            Process.Start(SaveFileDialog1.FileName)
        End If
    End Sub

End Class
