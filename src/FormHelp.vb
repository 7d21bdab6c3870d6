''' <summary>
''' Help window; its Load handler fills the text box with the program's help.
''' </summary>
Public Class FormHelp

    ' Help form Load event

    Private Sub FormHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' help_text starts empty and each following statement appends one section, so the order of
        ' these statements is the order of the help in the window.
        Dim help_text As String = ""
        ' Each section ends with vbCrLf, a line holding one space, and vbCrLf again, which leaves
        ' a blank-looking line before the next heading.
        help_text += ("DriveR8Convert Help" & vbCrLf & " " & vbCrLf)
        help_text += ("MAIN WINDOW" & vbCrLf & "The Help menu of the main window has two entries: 'DriveR8Convert Help' opens this window and 'About DriveR8Convert' opens the About box." & vbCrLf & " " & vbCrLf)
        help_text += ("ABOUT BOX" & vbCrLf & "The About box shows the product name, its version, copyright and author, and the terms of use of the Program.  OK closes it.  'Check for Program Update' opens the Program Update Check window." & vbCrLf & " " & vbCrLf)
        help_text += ("PROGRAM UPDATE CHECK" & vbCrLf & "The Program Update Check window reads the current version from the author's website and shows it as 'Current Version', beside the version of this Program as 'Your Version'.  The two are compared and one of these messages is shown:" & vbCrLf)
        ' The bullet lines end with a single vbCrLf so they stay grouped under their heading, and
        ' only the last bullet adds the separator.
        help_text += ("- 'Your version is NOT up to date': a newer version is available from the author's website." & vbCrLf)
        help_text += ("- 'You have the latest version': no update is required." & vbCrLf)
        help_text += ("- 'Your version is later than the official version': no update is available." & vbCrLf)
        help_text += ("- 'Current Version Information not Available': the current version could not be read (the Current Version shows 'Unknown').  Please try again later." & vbCrLf & " " & vbCrLf)
        ' The final section ends with one vbCrLf and no separator, since no section follows it.
        help_text += ("AUTOMATIC UPDATE CHECK" & vbCrLf & "When the Program starts, the main window runs the same check by itself.  Its window then closes by itself unless a newer version is available." & vbCrLf)

        ' Assigning Text replaces whatever the box held with the whole string at once.
        Me.RichTextBoxHelp.Text = help_text

    End Sub

End Class
