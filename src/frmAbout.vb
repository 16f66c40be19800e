''' <summary>
''' Shows the software and company names set in its public fields before it loads, with "About" and
''' the software name as the caption.
''' </summary>
Public Class frmAbout

    Public strCompanyName As String
    Public strSoftwareName As String

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "About " & strSoftwareName
        lblSoftwareName.Text = strSoftwareName
        lblCompanyName.Text = strCompanyName
    End Sub

End Class
