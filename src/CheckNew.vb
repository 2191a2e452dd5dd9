''' <summary>
''' The update check. Check downloads the version file into the temp folder, under the name it was
''' given, and compares the version on its first line with the program's own.
''' </summary>
Public Class CheckNew
    Private ReadOnly Url As String
    Private ReadOnly FilePath As String
    Private Consequence As String = "2"
    Private ConsequenceNumber As String = ""

    Public Sub New(ByVal Url As String, ByVal Name As String)
        Me.Url = Url
        Me.FilePath = IO.Path.Combine(IO.Path.GetTempPath(), Name & ".txt")
    End Sub

    ''' <summary>
    ''' The result is "1" when the file's version is newer than the program's, "0" when it is not,
    ''' and "2" when the download fails or the file holds no version.
    ''' </summary>
    Public Sub Check()
        Try
            Using Client As New Net.WebClient()
                Client.DownloadFile(Url, FilePath)
            End Using
        Catch ex As Net.WebException
            Return
        End Try
        Dim Newest As Version = Nothing
        Dim Lines As String() = IO.File.ReadAllLines(FilePath)
        If Lines.Length = 0 OrElse Not Version.TryParse(Lines(0).Trim(), Newest) Then Return
        ConsequenceNumber = Newest.ToString()
        Consequence = If(Newest > My.Application.Info.Version, "1", "0")
    End Sub

    Public Function GetCheckConsequence() As String
        Return Consequence
    End Function

    Public Function GetCheckConsequenceNumber() As String
        Return ConsequenceNumber
    End Function

    Public Function GetMyVersion() As String
        Return My.Application.Info.Version.ToString(3)
    End Function
End Class
