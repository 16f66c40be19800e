Module modMain

    Public strProgramDataFolder As String

    Sub Main()
        Application.Run(New Form1)
    End Sub

    Public Sub KillApp()
        End
    End Sub

    ''' <summary>
    ''' Writes strText to strFileName, after what the file holds when blnAppend is True, and ends
    ''' it with a line break when blnNewLine is True.
    ''' </summary>
    Public Sub WriteToFile(strFileName As String, blnAppend As Boolean, strText As String, blnNewLine As Boolean)
        Using sw As New IO.StreamWriter(strFileName, blnAppend)
            If blnNewLine Then sw.WriteLine(strText) Else sw.Write(strText)
        End Using
    End Sub

End Module
