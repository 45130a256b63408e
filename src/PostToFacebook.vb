''' <summary>
''' Posts the song selected in the main form's list to Facebook as a note by driving an embedded
''' WebBrowser through the mobile site. Load fills in the stored credentials and builds a default
''' title and body from the song file. The button validates the inputs, checks connectivity and
''' opens the mobile home page. From then on, each DocumentCompleted event advances a step counter
''' (order) through four stages: log in, confirm the login, fill in and publish the note, and report
''' success. Closing the form either saves the credentials or clears them, depending on the
''' checkbox.
''' </summary>
Public Class PostToFacebook
    Dim posted As Boolean = False
    ''' <summary>
    ''' Current stage for DocumentCompleted: 0 = fill the login form, 1 = check the login result, 2
    ''' = fill in and publish the note, 3 = published.
    ''' </summary>
    Dim order As Integer = 0

    Private Sub PostToFacebook_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        FBUN.Text = My.Settings.FBUN
        FBPW.Text = Passwords.Unprotect(My.Settings.FBPW)
        Dim s = System.IO.File.ReadAllLines(Form1.ListView1.SelectedItems.Item(0).Tag)
        TextBox1.Text = "Hey guys! Check out my new song, """ & s(0) & """, made with Song Bank v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "!"
        TextBox2.Text = s(8).Replace("%0A", Environment.NewLine)
        updtLbl.Text = "Preparing to publish """ & s(0) & """..."
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        updtLbl.Visible = True
        If TextBox1.Text.Trim() = "" Or TextBox2.Text.Trim() = "" Then
            MsgBox("Please enter a title and a body.", MsgBoxStyle.OkCancel, "Please Fill Out Both Fields")
            updtLbl.Visible = False
        ElseIf FBUN.Text.Trim() = "" Or FBPW.Text.Trim() = "" Then
            MsgBox("Please enter a username and password in order to log in", MsgBoxStyle.OkCancel, "Please Log In")
            updtLbl.Visible = False
        Else
            Button1.Enabled = False
            Button1.Text = "Posting..."
            updtLbl.Text = "Checking for internet connectivity..."
            updtLbl.Visible = True
            FBUN.Enabled = False
            FBPW.Enabled = False
            If Not IsConnectionAvailable() Then
                resetFields()
                MsgBox("Facebook is currently down or no internet connection is available. Please reconnect or try again at a different time.", MsgBoxStyle.OkOnly, "Could Not Connect to Facebook")
            Else
                updtLbl.Text = "Connection found!"
                Application.DoEvents()
                ' Reset to 0 so that the next page load starts at the login stage, even after an
                ' earlier failed attempt.
                order = 0
                updtLbl.Text = "Connecting to Facebook..."
                WebBrowser1.Navigate("https://m.facebook.com/")
                Application.DoEvents()
            End If
        End If
    End Sub

    ''' <summary>
    ''' GetResponse throws on DNS, connection or HTTP error statuses, so any exception is reported
    ''' as no connection.
    ''' </summary>
    Function IsConnectionAvailable() As Boolean
        Dim objUrl As New System.Uri("http://www.facebook.com/")
        Dim objWebReq As System.Net.WebRequest
        objWebReq = System.Net.WebRequest.Create(objUrl)
        Dim objResp As System.Net.WebResponse = Nothing
        Try
            objResp = objWebReq.GetResponse
            objResp.Close()
            objWebReq = Nothing
            Return True
        Catch ex As Exception
            If objResp IsNot Nothing Then objResp.Close()
            objWebReq = Nothing
            Return False
        End Try
    End Function

    Sub resetFields()
        Button1.Text = "Post to Facebook"
        Button1.Enabled = True
        FBUN.Enabled = True
        FBPW.Enabled = True
        updtLbl.Visible = False
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Select Case order
            Case 0
                ' If no element named login is found, order stays 0 and this stage runs again on
                ' the next page load. Clicking a Logout link ends an existing session so that the
                ' login form can appear.
                For Each element As HtmlElement In WebBrowser1.Document.All
                    If element.Name = "email" Then
                        element.SetAttribute("value", FBUN.Text)
                    End If
                    If element.Name = "pass" Then
                        element.InnerText = FBPW.Text
                    End If
                    If element.Name = "login" Then
                        updtLbl.Text = "Logging in..."
                        element.InvokeMember("click")
                        ' order is set before later elements are scanned. The click's resulting
                        ' page load is then handled as stage 1.
                        order = 1
                    End If
                    If element.InnerText = "Logout" Then
                        element.InvokeMember("click")
                    End If
                Next
            Case 1
                For Each element As HtmlElement In WebBrowser1.Document.All
                    ' A login field still present after submitting means the credentials were
                    ' rejected.
                    If element.Name = "login" Then
                        resetFields()
                        MsgBox("It appears that you entered an incorrect username/password combination or Facebook is currently facing some technical difficulties. Please try again.")
                        Exit Sub
                    End If
                Next
                updtLbl.Text = "Creating a new note..."
                WebBrowser1.Navigate("https://m.facebook.com/editnote.php")
                ' Set after Navigate but before DoEvents, so the edit-note page's completion is
                ' handled as stage 2.
                order = 2
                Application.DoEvents()
            Case 2

                For Each element As HtmlElement In WebBrowser1.Document.All
                    If element.GetAttribute("name") = "title" Then
                        element.InnerText = TextBox1.Text
                    End If

                    If element.GetAttribute("name") = "body" Then
                        element.InnerText = TextBox2.Text
                    End If
                Next
                For Each element As HtmlElement In WebBrowser1.Document.All
                    If element.GetAttribute("value") = "Publish" Then
                        updtLbl.Text = "Publishing note..."
                        ' Set before the click so that the page load after publishing is routed to
                        ' stage 3.
                        order = 3
                        element.InvokeMember("click")
                        Application.DoEvents()
                    End If
                Next
                ' order is still 2 only when no Publish button was found.
                If order = 2 Then
                    resetFields()
                    MsgBox("Your note could not be published. Facebook may be facing some technical difficulties. Please try again.", MsgBoxStyle.OkOnly, "Could Not Publish")
                End If
            Case 3
                ' Stop halts any further navigation before the form closes.
                WebBrowser1.Stop()
                MsgBox("Song successfully published to Facebook!", MsgBoxStyle.OkOnly, "Success!")
                Me.Close()
                Application.DoEvents()
        End Select
    End Sub

    Private Sub PostToFacebook_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When the box is unchecked, both settings are blanked, so Load shows empty fields next
        ' time. The saved password is the output of Passwords.Protect, which Load reverses with
        ' Passwords.Unprotect.
        If CheckBox1.Checked = True Then
            My.Settings.FBUN = FBUN.Text
            My.Settings.FBPW = Passwords.Protect(FBPW.Text)
            My.Settings.Save()
        Else
            My.Settings.FBUN = ""
            My.Settings.FBPW = ""
            My.Settings.Save()
        End If
    End Sub
End Class
