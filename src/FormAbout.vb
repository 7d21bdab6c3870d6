''' <summary>
''' Fills an About window when it loads and wires its two buttons. On Load, the window title comes
''' from the assembly's Title attribute, or from the assembly name when that is blank. Four labels
''' are filled from assembly metadata, and a long block of fixed notice text is built in memory and
''' placed in the rich text box. One button opens the update-check form through its Visual Basic
''' default instance. The other button closes this window.
''' </summary>
Public Class FormAbout

#Region "Event Handlers"

    ' About form Load event
    Private Sub FormAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The empty starting value is always replaced, because both branches of the following If
        ' assign a title.
        Dim application_title As String = ""

        ' Set the Title of the form.
        If (My.Application.Info.Title <> "") Then
            application_title = My.Application.Info.Title
        Else
            ' This is the fallback when the Title attribute is blank. GetFileNameWithoutExtension
            ' removes everything from the last dot onward, so an assembly named "My.Tool" would
            ' give the title "My".
            application_title = IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' For example, a resolved title of "Converter" gives a caption of "About Converter".
        Me.Text = String.Format("About {0}", application_title)

        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = ("Product Name     : " & My.Application.Info.ProductName)
        Me.LabelVersion.Text = ("Product Version  : " & String.Format("Version {0}", My.Application.Info.Version.ToString))
        Me.LabelCopyright.Text = ("Product Copyright: " & My.Application.Info.Copyright)
        ' The label reads "Author", but its value is the assembly's CompanyName attribute, so
        ' changing the displayed author means changing that attribute.
        Me.LabelCompanyName.Text = ("Product Author   : " & My.Application.Info.CompanyName)

        ' The notice is built by appending one string per paragraph. Each paragraph ends with its
        ' own line break, and most also add a line holding a single space, so paragraphs are
        ' separated by a visually blank line.
        Dim description As String = ""
        description += ("DriveR8Convert Program Copyright (c) Alex Sample  2017-2019" & vbCrLf & " " & vbCrLf)
        ' This paragraph and the next are separated by two plain line breaks instead of the
        ' space-filled blank line used elsewhere, but both look the same on screen.
        description += ("DriveR8Convert Program converts CSV files to DriveR8 Control Program data file format." & vbCrLf & vbCrLf)
        description += ("This is a free utility program for use with DriveR8 Control Program only!" & vbCrLf & vbCrLf)
        description += ("In using the Program you are agreeing to accept all of the terms and conditions stated herein." & vbCrLf & " " & vbCrLf)
        description += ("WARRANTY, LIABILITY and LICENCE AGREEMENTS" & vbCrLf & " " & vbCrLf)
        description += ("The DriveR8Convert Program is here into referred to as the 'Program'." & vbCrLf & " " & vbCrLf)
        description += ("In using the Program you are agreeing to accept all of the terms and conditions stated herein." & vbCrLf & " " & vbCrLf)
        description += ("The Program is currently Freeware (see http://en.wikipedia.org/wiki/Freeware).  The author reserves the right to change the program status and limitations on any future release.  Existing releases will retain their status and your right to use them but support may not be available." & vbCrLf & " " & vbCrLf)
        description += ("The Program Is supplied 'ASIS' and the author neither accepts, implies nor offers any warranty, liability or any other responsibility for any damages, loss or other claim of any type in respect of this Program, its usage or consequence of its usage." & vbCrLf & " " & vbCrLf)
        description += ("**You use it at your own risk**." & vbCrLf & " " & vbCrLf)
        description += ("The Program has no guarantee of support or implied right to support." & vbCrLf & " " & vbCrLf)
        description += ("The Program is the sole Copyright of the author and all rights are reserved.   The author's Copyright is restricted to those files containing 'DriveR8Convert' in their name and any other file clearly written by the author.  The Copyright includes the intended operation, design and function of the Program.   The Program requires other runtime files to function and the Copyright of these files belongs to their respective owners/authors." & vbCrLf & " " & vbCrLf)
        description += ("The creator of this Program asserts that the appearance of the user interface screens is a work art and therefore attracts Copyright protection under EU law." & vbCrLf & " " & vbCrLf)
        description += ("You may not disassemble, reverse engineer or otherwise interfere with any of the Program executable files." & vbCrLf & " " & vbCrLf)
        description += ("You may not use this Program for any illegal or unlawful purpose." & vbCrLf & " " & vbCrLf)
        description += ("You may not sell, rent or otherwise charge for this Program." & vbCrLf & " " & vbCrLf)
        description += ("The preferred availability and distribution of the Program is from the authors website to which you and others should refer to." & vbCrLf & " " & vbCrLf)
        description += ("You may however freely distribute the Program but must do so entirely free of charge, save for any reasonable charge in respect of any physical media used in its distribution.  All electronic or other non physical media distribution must be free of all charges.  You may not alter, modify, remove, or in any way change any of the files that comprise the DriveR8Convert Program Package as released by the author.  You may add your own text or other information files but these must be clearly identifiable as yours, added by you and in such a manner that they do not in any way form part of the DriveR8Convert Program or could easily be considered to be part of the DriveR8Convert Program.  Neither must they infringe the Copyrights of any author, person or organisation and must not contain offensive, illegal or other illicit material." & vbCrLf & " " & vbCrLf)
        description += ("Should you believe that your version of the Program package has been subject to any infringement of the above conditions then please contact the author immediately providing as much information as possible." & vbCrLf & " " & vbCrLf)
        ' This paragraph ends with only one line break, so the next paragraph starts directly
        ' below it with no blank line in between.
        description += ("Prior to release, the author has to his satisfaction checked that the Program is free of any Virus or other potentially destructive software/code, but this is not guaranteed." & vbCrLf)
        description += ("Before using the Program you are advised to Virus check the version of the Program you have prior to using it.  The author's Website may also carry MD5 checksums for the critical files.  You are advised to verify these as well." & vbCrLf & " " & vbCrLf)
        description += ("You are requested to fully read this and any other documentation prior to installing and using the Program.  In using the Program you are agreeing to accept all of the terms and conditions stated herein." & vbCrLf & " " & vbCrLf)
        description += ("The author hopes that you find DriveR8Covert Program both easy to use, reliable and of assistance to you and your Uniden Scanner.  " & vbCrLf & " " & vbCrLf)
        description += ("He can be contacted via the Email address on his website at http://www.author-site.example/DriveR8Convert" & vbCrLf & " " & vbCrLf)
        description += ("Please remember.  The Program is supplied 'ASIS' and you use it a your own risk." & vbCrLf & " " & vbCrLf)
        ' This last line ends with a single line break, so the text closes with one trailing
        ' newline.
        description += ("* Visual Basic, Windows XP/Vista/7/8.1/10, .NET are trademarks of the Microsoft Corporation" & vbCrLf)

        ' Assigning to Text sets plain text and replaces anything set in the designer, so
        ' characters such as the asterisks are shown literally and not as formatting.
        Me.RichTextBoxDescription.Text = description

    End Sub

    ' Show the Update Check form
    Private Sub ButtonCheckForUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCheckForUpdate.Click

        ' Show the update form
        FormUpdateCheck.Show()
    End Sub


    ' About form OK Button clicked event
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        ' Only this About window is closed. An update-check form opened from here was shown with
        ' Show and no owner, so it stays open on its own.
        Me.Close()
    End Sub

#End Region

End Class
