''' <summary>
''' Main window. Holds this program's version and the update check state that FormUpdateCheck
''' reads and writes, and opens the Help and About windows from its Help menu.
''' </summary>
Public Class FormMain

    ' This program's version, compared by FormUpdateCheck with the one on the update page
    Public version As String = My.Application.Info.Version.ToString
    ' Set while the update check runs by itself at start
    Public update_check_auto As Boolean = False
    ' The day of the last update check that found the current version
    Public update_last_checked As Date
    ' The day the program runs
    Public today As Date = Date.Today

#Region "Event Handlers"

    ' Main form Load event
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Check for a program update unless that was done today
        If update_last_checked <> today Then
            update_check_auto = True
            FormUpdateCheck.Show()
        End If
    End Sub

    ' Help menu, Help entry clicked event
    Private Sub ToolStripMenuItemShowHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemShowHelp.Click

        FormHelp.Show()
    End Sub

    ' Help menu, About entry clicked event
    Private Sub ToolStripMenuItemAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemAbout.Click

        FormAbout.Show()
    End Sub

#End Region

End Class
