' Runs Form1 as the program does: Load with a resources.resx in the working folder, fields set,
' buttons and menu items clicked. A modal window that a click opens is handled by a timer.
<TestFixture>
Public Class Form1Tests

    ''' <summary>
    ''' Fresh temporary folder for each test; it becomes the working folder, so every relative path
    ''' in the test resolves there.
    ''' </summary>
    Private strFolder As String
    ''' <summary>
    ''' Working folder before SetUp, restored in TearDown so later tests do not run inside a deleted
    ''' folder.
    ''' </summary>
    Private strStartFolder As String
    ''' <summary>
    ''' Form under test; TearDown disposes it before the folder is deleted.
    ''' </summary>
    Private frm As Form1

    <SetUp>
    Public Sub CreateWorkingFolder()
        strStartFolder = Environment.CurrentDirectory
        strFolder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(strFolder)
        ' Each test starts from the unchanged resources.resx beside the test assembly; SetResource
        ' edits only this copy.
        File.Copy(Path.Combine(TestContext.CurrentContext.TestDirectory, "resources.resx"), Path.Combine(strFolder, "resources.resx"))
        ' SetResource and the form both use the relative name "resources.resx", so this must
        ' happen before OpenForm1.
        Environment.CurrentDirectory = strFolder
    End Sub

    <TearDown>
    Public Sub RemoveWorkingFolder()
        If frm IsNot Nothing Then frm.Dispose()
        Environment.CurrentDirectory = strStartFolder
        ' Recursive delete, which also removes files that the Save tests write.
        Directory.Delete(strFolder, True)
    End Sub

    ''' <summary>Sets values of the working folder's resources.resx.</summary>
    Private Sub SetResource(strName As String, strValue As String)
        Dim doc = XDocument.Load("resources.resx")
        ' Single throws if no data element, or more than one, has this name, so a misspelt
        ' resource name fails the test.
        doc.Root.<data>.Single(Function(d) d.@name = strName).<value>.Value = strValue
        doc.Save("resources.resx")
    End Sub

    Private Function OpenForm1() As Form1
        frm = New Form1
        ' Show raises Load, so resources must be set before this call.
        frm.Show()
        Return frm
    End Function

    Private Function Ctl(strName As String) As Control
        ' Searching all children finds controls inside tab pages; Single fails when the name is
        ' missing or repeated.
        Return frm.Controls.Find(strName, True).Single()
    End Function

    ''' <summary>Runs action; the first modal window it opens is handed to onModal, which closes it.
    ''' Returns that window, or Nothing when none opened.</summary>
    Private Function WithModal(action As Action, onModal As Action(Of Form)) As Form
        Dim seen As Form = Nothing
        ' A Windows Forms timer ticks only while messages are pumped, and the modal loop pumps
        ' them while action is blocked in it.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' Each tick overwrites seen, so if no modal window ever opens, the
                               ' value returned is Nothing.
                               seen = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                               If seen Is Nothing Then Exit Sub
                               ' Stopping before onModal prevents a later tick from handing the
                               ' same window to onModal a second time.
                               t.Stop()
                               onModal(seen)
                           End Sub
        t.Start()
        action()
        ' Reached after the modal window closes, or at once when none opened.
        t.Stop()
        Return seen
    End Function

    ''' <summary>Opens the button's tab and clicks the button.</summary>
    Private Function Click(strButton As String, onModal As Action(Of Form)) As Form
        ' PerformClick does nothing on a control that cannot be selected, so the button's tab page
        ' must be shown first.
        CType(Ctl("TabControl1"), TabControl).SelectedTab = Ctl(strButton).Parent
        Return WithModal(Sub()
                             Try
                                 CType(Ctl(strButton), Button).PerformClick()
                             Catch ex As ComponentModel.Win32Exception
                                 ' Mono cannot open a saved file in another program; it is written before that.
                             End Try
                         End Sub, onModal)
    End Function

    Private Function Generate(strTab As String, strDate As String, strDomain As String, strEmail As String) As Form
        Ctl("txtTodaysDate_" & strTab).Text = strDate
        Ctl("txtDomainName_" & strTab).Text = strDomain
        Ctl("txtEmailAddress_" & strTab).Text = strEmail
        ' Any message is closed at once; the return value tells the caller whether one appeared.
        Return Click("btnGenerate_" & strTab, Sub(f) f.Close())
    End Function

    <TestCase("EarningsGenerator", "EARNINGS DISCLAIMER")>
    <TestCase("PrivacyGenerator", "PRIVACY POLICY")>
    <TestCase("TermsGenerator", "TERMS OF USE")>
    Public Sub Generate_FillsTheTabsTemplate(strTab As String, strHeading As String)
        OpenForm1()
        ' Nothing here means valid input produced no message.
        Assert.IsNull(Generate(strTab, "16 December 2026", "mysite.example", "me@mysite.example"))
        Dim strResult = Ctl("txtResult_" & strTab).Text
        StringAssert.StartsWith(strHeading, strResult)
        StringAssert.Contains("16 December 2026", strResult)
        StringAssert.Contains("mysite.example", strResult)
        StringAssert.Contains("me@mysite.example", strResult)
        ' With no "%" left, every placeholder in the shipped template was replaced.
        StringAssert.DoesNotContain("%", strResult)
    End Sub

    <Test>
    Public Sub Generate_ReplacesPlaceholdersInAnyCase()
        OpenForm1()
        ' Because the template is written after the form has loaded, the test passes only if it is
        ' read when the button is clicked.
        File.WriteAllText(strProgramDataFolder & "\Earnings Generator Template.txt", " %date% %Domain% %eMail% ")
        Generate("EarningsGenerator", "today", "site", "mail")
        ' The surrounding spaces are gone from the expected text, so the result is trimmed as well
        ' as filled.
        Assert.AreEqual("today site mail", frm.txtResult_EarningsGenerator.Text)
    End Sub

    <Test>
    Public Sub Generate_BlankFieldShowsMessageAndTakesFocus()
        OpenForm1()
        For Each strTab In {"EarningsGenerator", "PrivacyGenerator", "TermsGenerator"}
            For i = 0 To 2
                Dim values = {"today", "site", "mail"}
                ' A whitespace-only value must still count as blank; i selects which of the three
                ' fields gets it.
                values(i) = "  "
                Dim blank = Ctl({"txtTodaysDate_", "txtDomainName_", "txtEmailAddress_"}(i) & strTab)
                Assert.IsNotNull(Generate(strTab, values(0), values(1), values(2)), blank.Name)
                ' The blank field must hold the focus after its message closes.
                Assert.AreSame(blank, frm.ActiveControl, blank.Name)
                Assert.AreEqual("", Ctl("txtResult_" & strTab).Text)
            Next
        Next
    End Sub

    <TestCase("EarningsGenerator", "Earnings Disclaimer.txt")>
    <TestCase("PrivacyGenerator", "Privacy Policy.txt")>
    <TestCase("TermsGenerator", "Terms of Use.txt")>
    Public Sub Save_WritesTheResultToThePickedFile(strTab As String, strPicked As String)
        OpenForm1()
        Generate(strTab, "today", "site", "mail")
        ' In the dialog, the user opens the working folder and accepts the name that the handler gives.
        frm.SaveFileDialog1.InitialDirectory = strFolder
        Dim dialog = Click("btnSave_" & strTab, Sub(f) f.Controls.OfType(Of Button).Single(Function(b) b.Text = "Save").PerformClick())
        Assert.AreEqual("Save As", dialog.Text)
        ' The file must hold the result followed by exactly one line break.
        Assert.AreEqual(Ctl("txtResult_" & strTab).Text & Environment.NewLine, File.ReadAllText(Path.Combine(strFolder, strPicked)))
    End Sub

    <Test>
    Public Sub Save_WithoutResultShowsMessageAndNoDialog()
        OpenForm1()
        For Each strTab In {"EarningsGenerator", "PrivacyGenerator", "TermsGenerator"}
            ' Nothing has been generated, so the result is empty; if no window opened, msg is
            ' Nothing and reading Text fails the test.
            Dim msg = Click("btnSave_" & strTab, Sub(f) f.Close())
            Assert.AreNotEqual("Save As", msg.Text, strTab)
            ' Once the message closes, no second modal window, such as the save dialog, may
            ' follow.
            Assert.AreEqual(0, Application.OpenForms.Cast(Of Form).Count(Function(f) f.Modal))
        Next
    End Sub

    ' Each combination of ads gets a window that holds the panel and the ads it shows, side by side,
    ' with no room left for a hidden ad.
    <TestCase(False, False, False)>
    <TestCase(True, False, False)>
    <TestCase(True, True, False)>
    <TestCase(False, True, False)>
    <TestCase(False, False, True)>
    <TestCase(True, False, True)>
    <TestCase(False, True, True)>
    <TestCase(True, True, True)>
    Public Sub Ads_ShowTheirPicturesAndTheWindowFitsThem(blnBottom As Boolean, blnLeft As Boolean, blnRight As Boolean)
        ' The Boolean becomes the text "True" or "False" when it is passed as a String.
        SetResource("chkInsertBottomAd", blnBottom)
        SetResource("chkInsertLeftAd", blnLeft)
        SetResource("chkInsertRightAd", blnRight)
        OpenForm1()
        Dim ads = {frm.picBottomAd, frm.picLeftAd, frm.picRightAd}
        Dim blnShown = {blnBottom, blnLeft, blnRight}
        For i = 0 To 2
            Assert.AreEqual(blnShown(i), ads(i).Visible, ads(i).Name)
            Assert.AreEqual(blnShown(i), ads(i).Image IsNot Nothing, ads(i).Name)
            ' A shown ad must sit beside the panel, not over it.
            If blnShown(i) Then Assert.IsFalse(ads(i).Bounds.IntersectsWith(frm.pnlMain.Bounds), ads(i).Name)
        Next
        ' The union is seeded with the panel, so with no ads the content is the panel alone.
        Dim content = ads.Where(Function(p) p.Visible).Aggregate(frm.pnlMain.Bounds, Function(r, p) Rectangle.Union(r, p.Bounds))
        Assert.That(content.Left, [Is].AtMost(15))
        ' Width includes the border, so this allows frame plus margin; a width of 800 and a right
        ' edge of 770 leave 30, which passes.
        Assert.That(frm.Width - content.Right, [Is].InRange(0, 40))
        Assert.That(content.Right, [Is].AtMost(frm.ClientSize.Width), "clipped at the right")
        Assert.That(frm.ClientSize.Height - content.Bottom, [Is].InRange(0, 60))
    End Sub

    <Test>
    Public Sub About_ShowsTheNamesFromResources()
        SetResource("txtName", "Other Program")
        SetResource("txtCompanyName", "Other Company")
        OpenForm1()
        Dim strShown As String = Nothing
        ' The About window opens modally, so the timer in WithModal inspects and closes it.
        Dim about = WithModal(AddressOf frm.AboutToolStripMenuItem.PerformClick,
                              Sub(f)
                                  ' Label texts are collected while the window is still open.
                                  strShown = String.Join("|", f.Controls.OfType(Of Label).Select(Function(l) l.Text))
                                  f.Controls.OfType(Of Button).Single().PerformClick()
                              End Sub)
        Assert.IsInstanceOf(Of frmAbout)(about)
        StringAssert.Contains("Other Program", strShown)
        StringAssert.Contains("Other Company", strShown)
        ' Clicking the window's only button must hide it.
        Assert.IsFalse(about.Visible)
    End Sub

    <Test>
    Public Sub MissingResources_ShowsMessageAndEnds()
        File.Delete("resources.resx")
        ' The run happens in a child process, because ending the program would otherwise end the
        ' test runner; the result means exactly one message, captioned "Error", was shown.
        Assert.AreEqual("Error", RunProgram("load"))
    End Sub

    <Test>
    Public Sub Exit_SavesDomainsAndEmailsThatTheNextStartRestores()
        ' Without saved settings, the first start must show empty fields.
        File.Delete(strProgramDataFolder & "\Settings.txt")
        OpenForm1()
        Assert.IsTrue(SettingsFields(frm).All(Function(t) t.Text = ""))
        frm.Dispose()
        ' The child sets each domain and email field to its own name, then clicks File > Exit.
        RunProgram("exit")
        OpenForm1()
        For Each txt In SettingsFields(frm)
            ' Each field matching its own name proves it was saved on exit and restored on load.
            Assert.AreEqual(txt.Name, txt.Text)
        Next
        ' Dates are not among the restored fields.
        Assert.AreEqual("", frm.txtTodaysDate_EarningsGenerator.Text & frm.txtTodaysDate_PrivacyGenerator.Text & frm.txtTodaysDate_TermsGenerator.Text)
    End Sub

    ''' <summary>Starts this assembly's Main in the working folder; it runs Form1 until KillApp ends
    ''' it. Returns the captions of the messages it showed.</summary>
    Private Function RunProgram(strAction As String) As String
        ' The quotes keep a path that contains spaces as a single argument; the child shares this
        ' test's working folder and files.
        Dim psi As New ProcessStartInfo("mono", """" & GetType(Form1Tests).Assembly.Location & """ " & strAction) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = strFolder}
        Using p = Process.Start(psi)
            Dim blnEnded = p.WaitForExit(60000)
            ' A hung child is killed so the run can go on, and the next assertion then fails.
            If Not blnEnded Then p.Kill()
            Assert.IsTrue(blnEnded, "the program did not end")
            ' modTestMain exits with 3 when Application.Run returns, so code 0 shows that the
            ' program ended some other way.
            Assert.AreEqual(0, p.ExitCode)
            ' Captions arrive one per line; Trim drops the final line break.
            Return p.StandardOutput.ReadToEnd().Trim
        End Using
    End Function

    <Test>
    Public Sub GetStringOccurences_CountsWholeMatchesInAnyCase()
        ' The form is never shown, so Load does not run.
        Dim f As New Form1
        ' Matches do not overlap, so "aaaa" holds two matches of "aa", not three.
        Assert.AreEqual(2, f.GetStringOccurences("aaaa", "aa"))
        ' Case is ignored, so each of the three spellings counts.
        Assert.AreEqual(3, f.GetStringOccurences("Ab ab AB", "ab"))
        Assert.AreEqual(0, f.GetStringOccurences("abc", "x"))
    End Sub

End Class
