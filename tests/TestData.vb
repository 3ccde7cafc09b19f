' Supplies the fixed inputs the tests post: values that satisfy every required validator, a tiny
' image for the gallery folder, and a minimal SMTP responder. OpenValidForm applies RequiredValues
' to a freshly opened form, and callers then overwrite single boxes with SetValue before posting.
' ReceiveOneMail returns a task at once, so the caller can act while it waits for a connection and
' then await the transcript.
Imports System.Net.Sockets
Imports System.IO

''' <summary>Values and files that the tests post.</summary>
Public Module TestData
    ''' <summary>A valid value for each box that a validator requires; the page has no stored values at first.</summary>
    Public ReadOnly RequiredValues As New Dictionary(Of String, String) From {
        {"RemoteInactivityTimeout", "20"}, {"AutoClearClipboard", "10"}, {"PasswordMaskingLength", "8"},
        {"HACheckForImages", "5"}, {"InactivityTimeout", "30"}, {"NodeAnimationCount", "5"},
        {"ManagedHostOfflineDays", "7"}, {"UnmanagedHostOfflineDays", "7"}, {"HBPingRequests", "2"},
        {"HBPingTimeout", "500"}, {"HBOpenPortTimeout", "500"}, {"PrivatePasswordListTitle", "Private"},
        {"BruteForceAttempts", "5"}, {"TOTPMaxClockDrift", "1"}, {"TOTPDefaultTimeStep", "30"},
        {"HOTPLookAheadWindowSize", "10"}, {"HOTPDefaultOTPDigits", "6"}, {"SyslogDateFormat", "yyyy-MM-dd"},
        {"SelfDestructEncryptionKey", "key"}}

    ''' <summary>Opens the page with every required box filled in validly.</summary>
    Public Function OpenValidForm(host As HostFixture) As PageForm
        Dim form As New PageForm(host.Url)
        For Each required In RequiredValues
            form.SetValue(required.Key, required.Value)
        Next
        Return form
    End Function

    ''' <summary>A 1 x 1 PNG image.</summary>
    Public ReadOnly Png As Byte() = Convert.FromBase64String(
        "iVBORw0KGgoAAAANSUhEUgAAAAEAAAABCAYAAAAfFcSJAAAADUlEQVR42mP8z8DwHwAFBQIAX8jx0gAAAABJRU5ErkJggg==")

    ''' <summary>Receives one mail on 127.0.0.1 as an SMTP server would and returns what the client sent.</summary>
    Public Function ReceiveOneMail(listener As TcpListener) As Task(Of String)
        ' The listener must already be started, as AcceptTcpClient throws otherwise; only one
        ' connection is accepted and served.
        Return Task.Run(Function()
                            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                                Dim reader As New StreamReader(stream)
                                ' AutoFlush sends each reply as soon as it is written, and the
                                ' CRLF line ending is what SMTP requires, so the client never
                                ' waits on a buffered or malformed reply.
                                Dim writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                                Dim received As New Text.StringBuilder()
                                ' The greeting goes first because an SMTP client waits for a 220
                                ' before sending anything.
                                writer.WriteLine("220 localhost")
                                Do
                                    Dim line = reader.ReadLine()
                                    If line Is Nothing Then Exit Do
                                    received.AppendLine(line)
                                    ' Every command line is recorded. DATA gets 354, and then body
                                    ' lines are recorded, the terminating "." included, until a
                                    ' lone "." or the end of the stream, before 250 accepts the
                                    ' message.
                                    If line.StartsWith("DATA", StringComparison.OrdinalIgnoreCase) Then
                                        writer.WriteLine("354 go on")
                                        Do
                                            line = reader.ReadLine()
                                            received.AppendLine(line)
                                        Loop Until line Is Nothing OrElse line = "."
                                        writer.WriteLine("250 queued")
                                    ElseIf line.StartsWith("QUIT", StringComparison.OrdinalIgnoreCase) Then
                                        writer.WriteLine("221 bye")
                                        Exit Do
                                    Else
                                        writer.WriteLine("250 ok")
                                    End If
                                Loop
                                Return received.ToString()
                            End Using
                        End Function)
    End Function
End Module
