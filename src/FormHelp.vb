''' <summary>
''' Help window; its Load handler sets nothing, so the text box starts empty.
''' </summary>
Public Class FormHelp

    ' Help form Load event

    Private Sub FormHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
