Imports System.Net
Imports System.IO

''' <summary>
''' Reads the site's robots.txt once, at construction, and records whether a Disallow entry names
''' this page's path.
''' </summary>
Public Class Robots
    Private Const ROBOTS_COMMENT As String = "#"
    Private Const DISALLOW_TEXT As String = "DISALLOW:"
    Private _robotsIsBlocking As Boolean

    Friend Sub New(ByVal pageUrl As String)
        Dim uri As Uri
        Dim pagePath As String
        Dim robotsURL As String

        ' New Uri throws on a relative or malformed URL, and this happens outside the Try below,
        ' so the exception reaches the caller.
        uri = New Uri(pageUrl)
        ' Built from scheme and authority only, so the file is fetched from the site root on the
        ' same host and port as the page.
        robotsURL = uri.Scheme + Uri.SchemeDelimiter + uri.Authority + "/robots.txt"
        pagePath = uri.LocalPath

        CheckRobotsForPage(robotsURL, pagePath)
    End Sub


    Private Sub CheckRobotsForPage(ByVal robotsURL As String, ByVal pagePath As String)
        Dim requestObj As WebRequest

        ' Any failure in here, whether network or reading, is swallowed, and
        ' IsRobotsBlockingSpidering stays False.
        Try
            ' get a stream for robots.txt
            requestObj = WebRequest.Create(robotsURL)
            ' GetResponse throws for error statuses such as a missing file. The Catch then leaves
            ' the page counted as not blocked.
            Using rStream As IO.Stream = requestObj.GetResponse.GetResponseStream
                If Not IsNothing(rStream) Then
                    ' using that stream, create a reader
                    Using reader As StreamReader = New StreamReader(rStream)
                        If Not IsNothing(reader) Then
                            Do While Not reader.EndOfStream
                                'pass in an entry at a time for parsing
                                If PageFileAnalyzed(reader.ReadLine, pagePath) Then
                                    Exit Do
                                End If
                            Loop
                        End If
                    End Using
                End If
            End Using
        Catch
            'missing robots protection
        End Try

    End Sub

    Private Function PageFileAnalyzed(ByVal robotsEntry As String, _
                                      ByVal pagePath As String) As Boolean

        If String.IsNullOrEmpty(robotsEntry) Then
            Return False
        End If
        ' Both sides are upper-cased so the directive and the path compare without regard to case.
        robotsEntry = robotsEntry.Trim().ToUpper()
        pagePath = pagePath.ToUpper()

        ' Lines that start with # after trimming are skipped. Entries are checked without regard
        ' to the User-agent group they sit in.
        If Not robotsEntry.StartsWith(ROBOTS_COMMENT) _
            AndAlso robotsEntry.Contains(DISALLOW_TEXT) Then

            ' The path starts right after the colon and is trimmed, so it is read with or without
            ' a space there, and an empty Disallow gives an empty path.
            Dim folder As String = robotsEntry.Substring( _
                                                robotsEntry.IndexOf(DISALLOW_TEXT) _
                                                + DISALLOW_TEXT.Length).Trim()
            ' Only an entry equal to the whole local path counts. A Disallow naming a folder does
            ' not match a page inside that folder.
            If folder = pagePath Then
                _robotsIsBlocking = True
                Return True

            End If
        End If
        Return False
    End Function

    Public ReadOnly Property IsRobotsBlockingSpidering() As Boolean
        Get
            Return _robotsIsBlocking
        End Get
    End Property

End Class
