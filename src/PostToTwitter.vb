' Shows a song read from the file tagged on Form1's selected list item, drafts a post about it,
' and drives an embedded WebBrowser through a sign-in and new-entry sequence on the tunejournal
' site. The `order` field is shared between Button1_Click, which resets it, and DocumentCompleted,
' which advances it as each page loads. Credentials come from My.Settings, with passwords passed
' through Passwords.Protect and Unprotect. Twitter fields are restored and saved only while
' CheckBox1 is checked.
Imports System.Net
Imports System.IO
Imports System.Text

Public Class PostToTwitter
    ''' <summary>
    ''' Browser step: 0 home page, 1 sign-in form, 2 signed-in page, 3 new-entry form, 4 entry
    ''' filled in.
    ''' </summary>
    Dim order As Integer = 0
    Dim url2post As String = ""

    Public Sub CheckSBLogin()
        ' All three stored values must be non-empty to show the logged-in label; if any one is
        ' empty, the login link shows instead.
        If Not My.Settings.SBPassword = "" AndAlso _
            Not My.Settings.SBEmail = "" AndAlso _
            Not My.Settings.SBUserName = "" Then
            loggedinas.Visible = True
            LogInLink.Visible = False
            loggedinas.Text = "You are currently logged in as " & My.Settings.SBUserName
        Else
            loggedinas.Visible = False
            LogInLink.Visible = True
        End If
    End Sub

    Private Sub PostToTwitter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckSBLogin()
        If CheckBox1.Checked Then
            TwitUN.Text = My.Settings.TUN
            TwitPW.Text = Passwords.Unprotect(My.Settings.TPW)
        End If

        Dim x = File.ReadAllLines(Form1.ListView1.SelectedItems(0).Tag)
        songlbl.Text = x(0)
        songlbl.Tag = x(8)
        ' For example, title Rain with version 2.1 gives: Hey guys! Check out my new song "Rain"
        ' made with Song Bank 2.1!
        twitterpost.Text = "Hey guys! Check out my new song """ & x(0) & """ made with Song Bank " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "!"
    End Sub

    Private Sub LogInLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LogInLink.LinkClicked
        settings.Show()
        settings.doclose = True
        settings.SBUN.Focus()
    End Sub

    Private Sub PostToTwitter_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Saves only when checked, so unchecking leaves any earlier saved values in place.
        If CheckBox1.Checked Then
            My.Settings.TUN = TwitUN.Text
            My.Settings.TPW = Passwords.Protect(TwitPW.Text)
            My.Settings.Save()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        order = 0
        ' Any exception is swallowed, including when no document has loaded yet.
        Try : WebBrowser1.DocumentStream.Dispose() : Catch ex As Exception : End Try
        WebBrowser1.Navigate("http://tunejournal.example/")
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Each case sets order before clicking, so the page load that follows the click is handled
        ' by the next case.
        Select Case order
            Case 0
                For Each element As HtmlElement In WebBrowser1.Document.All
                    ' Clicking Sign Out leaves order at 0, so the reloaded page is scanned again
                    ' until a Sign In link is found.
                    If element.InnerText = "Sign Out" Then
                        element.InvokeMember("click")
                    End If
                    If element.GetAttribute("title") = "Sign In" Then
                        order = 1
                        element.InvokeMember("click")
                    End If
                    If element.InnerText = "Return home" Then
                        element.InvokeMember("click")
                    End If
                Next
            Case 1
                For Each element As HtmlElement In WebBrowser1.Document.All
                    If element.GetAttribute("name") = "email" Then
                        element.SetAttribute("value", My.Settings.SBEmail)
                    End If
                    If element.GetAttribute("name") = "password" Then
                        element.SetAttribute("value", Passwords.Unprotect(My.Settings.SBPassword))
                    End If
                    If element.GetAttribute("value") = "Sign In" Then
                        order = 2
                        element.InvokeMember("click")
                    End If
                Next
            Case 2
                For Each element As HtmlElement In WebBrowser1.Document.All
                    If element.InnerText = "Post New Entry" Then
                        order = 3
                        element.InvokeMember("click")
                    End If
                Next
            Case 3
                Try
                    ' If either element is missing, the exception is swallowed and order stays 3,
                    ' so a later page load retries the fill.
                    WebBrowser1.Document.GetElementById("entry_title").InnerText = songlbl.Text & " by " & My.Settings.name
                    WebBrowser1.Document.GetElementById("entryBody").InnerText = songlbl.Tag
                    order = 4
                Catch ex As Exception

                End Try
            Case 4
                Try
                    For Each element As HtmlElement In WebBrowser1.Document.All
                        ' Shows the link target of every element whose text equals the song title.
                        If element.InnerText = songlbl.Text Then
                            MsgBox(element.GetAttribute("href"))
                        End If
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
        End Select
    End Sub

    Public Sub PostonTwitter(ByVal userName As String, ByVal password As String, ByVal updateMessage As String)
        Dim authentication As New WebClient
        authentication.Credentials = New NetworkCredential(userName, password)
        ' Sends the request body without first waiting for a 100-Continue reply.
        Net.ServicePointManager.Expect100Continue = False
        ' The body is form-encoded; for example, "Hi there" becomes status=Hi%20there.
        Dim data As Byte() = Encoding.UTF8.GetBytes("status=" & Uri.EscapeDataString(updateMessage))
        authentication.UploadData("https://twitter.com/statuses/update.xml", data)
    End Sub

    Private Sub twitterpost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles twitterpost.TextChanged
        ' Above 140 characters the counter is not updated and keeps its previous value.
        If twitterpost.Text.Length > 140 Then Exit Sub
        Label6.Text = twitterpost.Text.Length & "/140"
    End Sub

    Public Sub OpenNewEntryPage()
        ' Compares the full URL exactly, so any difference in query or path matches no case.
        Select Case WebBrowser1.Url.ToString
            Case "http://tunejournal.example/apps/auth/login?"
                Dim elements = WebBrowser1.Document.All
            Case "http://tunejournal.example/"
                WebBrowser1.Navigate("http://tunejournal.example/apps/blog/entries/new")
            Case "http://tunejournal.example/apps/blog/entries/new"

        End Select
    End Sub
End Class
