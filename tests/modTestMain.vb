' The program as a child process, for the tests in which KillApp ends the process it runs in.
' Each message is closed and its caption written out. With "exit", the domain and email fields
' are set to their own names and File > Exit is clicked.
Public Module modTestMain

    Sub Main(args() As String)
        Dim frm As New Form1
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Modal).ToList()
                                   Console.WriteLine(f.Text)
                                   f.Close()
                               Next
                               If frm.Visible AndAlso args(0) = "exit" Then
                                   t.Stop()
                                   For Each txt In SettingsFields(frm)
                                       txt.Text = txt.Name
                                   Next
                                   frm.ExitToolStripMenuItem.PerformClick()
                               End If
                           End Sub
        t.Start()
        Application.Run(frm)
        Environment.Exit(3)
    End Sub

    Function SettingsFields(frm As Form1) As TextBox()
        Return {frm.txtDomainName_EarningsGenerator, frm.txtEmailAddress_EarningsGenerator, frm.txtDomainName_PrivacyGenerator,
                frm.txtEmailAddress_PrivacyGenerator, frm.txtDomainName_TermsGenerator, frm.txtEmailAddress_TermsGenerator}
    End Function

End Module
