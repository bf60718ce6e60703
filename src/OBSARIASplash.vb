''' <summary>
''' Shows an about box with the application's title and version, and closes it on any key press or
''' on a click on the form, its picture, its title or its version text. A click on the link instead
''' tries to open a web page in a browser.
''' </summary>
Public NotInheritable Class OBSARIASplash

    Private Sub OBSARIASplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set the title of the form.
        If My.Application.Info.Title <> "" Then
            Me.ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' When the assembly information gives no title, the assembly name without its
            ' extension is shown instead.
            Me.ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Me.Version.Text = "V " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision

        ' The link has the focus, so the form sees a key only ahead of its controls.
        Me.KeyPreview = True

    End Sub

    Private Sub OBSARIASplash_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

        Me.Close()
    End Sub

    Private Sub OBSARIASplash_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick
        Me.Close()
    End Sub

    Private Sub OBSARIALink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles OBSARIALink.LinkClicked

        ' If the browser process cannot be started, control jumps to Cancel and the click ends
        ' without any message.
        On Error GoTo Cancel
        Call System.Diagnostics.Process.Start("IExplore", "www.chipvendor.example/microcontrollers/")
Cancel:

    End Sub

    Private Sub OBSARIABox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OBSARIABox.Click

        Me.Close()
    End Sub
    Private Sub ApplicationTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplicationTitle.Click

        Me.Close()

    End Sub


    Private Sub Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Version.Click
        Me.Close()

    End Sub
End Class
