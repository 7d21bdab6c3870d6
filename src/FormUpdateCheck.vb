''' <summary>
''' When the form opens, it loads a remote version page into the embedded browser. Once the page
''' finishes loading, it reads the version number after a marker and compares it with this program's
''' version. The result fills three text boxes. On an automatic check, the form closes itself when
''' no update is needed. Whenever the marker is found, the main form's last-checked date is recorded
''' and its automatic flag is cleared.
''' </summary>
Public Class FormUpdateCheck

    Private Sub FormUpdateCheck_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Try
            ' A new GUID in the query string makes each request URL unique, so a cached copy of
            ' the page is not reused.
            WebBrowser1.Navigate("http://www.updates.example/DriveR8Convert/current_version.html?refreshToken=" + Guid.NewGuid().ToString())
            WebBrowser1.Refresh(WebBrowserRefreshOption.Completely)
        Catch ex As Exception
            WebBrowser1.DocumentText = "There was an error in accessing current program information." + ControlChars.CrLf + " " + ControlChars.CrLf + "Please try again later" + ControlChars.CrLf
        End Try
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Dim doc_string As String = ""
        Dim version_constant As String = "Version = V"
        Dim pos_version As Integer = 0
        Dim current_version As String = ""
        Dim this_version As String = FormMain.version

        TextBoxThisVersion.Text = this_version

        doc_string = WebBrowser1.DocumentText
        ' InStr is 1-based and returns 0 when the marker is absent; Mid below uses the same
        ' position, so adding the marker length lands on the first character after "V".
        pos_version = InStr(doc_string, version_constant)

        If pos_version = 0 Then
            TextBoxCurrentVersion.Text = "Unknown"
            TextBoxInfo.Text = "Sorry - Current Version Information not Available.  Please try again later!"
        Else
            ' Reads the digits and dots after the marker, a version like 1.2.3.10.
            current_version = System.Text.RegularExpressions.Regex.Match(Mid(doc_string, pos_version + Len(version_constant)), "^\d+(\.\d+)*").Value
            TextBoxCurrentVersion.Text = current_version
            ' A page version that does not parse stays Nothing, which ranks below this version.
            Dim official_version As Version = Nothing
            Version.TryParse(current_version, official_version)
            ' Version fields compare as numbers, so this version 1.2.10 against page version 1.2.9
            ' gives 1, not the -1 a text comparison would give.
            Select Case New Version(this_version).CompareTo(official_version)
                Case 1 '(this version > official version)
                    TextBoxInfo.Text = "Your version is later than the official version.  No update available."
                    If FormMain.update_check_auto Then Me.Close()
                Case 0 '(this version = official version)
                    TextBoxInfo.Text = "You have the latest version so no update is required."
                    If FormMain.update_check_auto Then Me.Close()
                Case -1 '(this version < official version)
                    TextBoxInfo.Text = "Your version is NOT up to date.  V" + current_version + " is now AVAILABLE!"
            End Select
            ' This runs only when the marker was found, so a page without the marker leaves the
            ' automatic flag set.
            FormMain.update_last_checked = FormMain.today
            FormMain.update_check_auto = False
        End If
    End Sub

End Class
