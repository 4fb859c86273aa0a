''' <summary>
''' Lets the user pick a design from a list, shows a preview of it, and copies the matching .ptx
''' file over Textures\Kennzeichen.ptx in the application folder. Form1_Load fills the list with
''' display strings and selects "Original". ListBox1_SelectedIndexChanged maps each string to an
''' embedded preview image, and Button1_Click maps the same strings to a file in the Kennzeichen
''' folder. All three handlers must use identical strings, because a string with no matching branch
''' is silently ignored.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The current list text picks one branch, and each branch reads its source file, deletes the
    ''' texture and writes the bytes back to the same path. If no branch matches, nothing is changed
    ''' and no message appears.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Both folders are resolved next to the executable. If StartupPath is C:\App, for
            ' example, the target is C:\App\Textures\Kennzeichen.ptx.
            Dim Quellpfad As String = Application.StartupPath
            If ListBox1.Text = "Original" Then

                ' The design is read before the texture is deleted, so that a missing or unreadable
                ' design leaves the texture in place. DeleteFile throws if Kennzeichen.ptx is
                ' absent, which ends in the error message.
                Dim Design As Byte() = My.Computer.FileSystem.ReadAllBytes(Quellpfad & "\Kennzeichen\Original.ptx")
                ' WriteAllBytes with append False creates or overwrites the file on its own. This
                ' delete is therefore what turns a missing texture into the error message.
                My.Computer.FileSystem.DeleteFile(Quellpfad & "\Textures\Kennzeichen.ptx")
                My.Computer.FileSystem.WriteAllBytes(Quellpfad & "\Textures\Kennzeichen.ptx", Design, False)
                MsgBox("Design wurde geändert", vbInformation)

            ElseIf ListBox1.Text = "Wunsch Volvo2" Then

                ' These are the same steps as the Original branch with a different source file.
                ' The compared text must match the string added in Form1_Load character for
                ' character.
                Dim Design As Byte() = My.Computer.FileSystem.ReadAllBytes(Quellpfad & "\Kennzeichen\KW1.ptx")
                My.Computer.FileSystem.DeleteFile(Quellpfad & "\Textures\Kennzeichen.ptx")
                My.Computer.FileSystem.WriteAllBytes(Quellpfad & "\Textures\Kennzeichen.ptx", Design, False)
                MsgBox("Design wurde geändert", vbInformation)

            ElseIf ListBox1.Text = "FBI NYC" Then

                Dim Design As Byte() = My.Computer.FileSystem.ReadAllBytes(Quellpfad & "\Kennzeichen\FBINYC.ptx")
                My.Computer.FileSystem.DeleteFile(Quellpfad & "\Textures\Kennzeichen.ptx")
                My.Computer.FileSystem.WriteAllBytes(Quellpfad & "\Textures\Kennzeichen.ptx", Design, False)
                MsgBox("Design wurde geändert", vbInformation)

            ElseIf ListBox1.Text = "FBI Gelb" Then

                Dim Design As Byte() = My.Computer.FileSystem.ReadAllBytes(Quellpfad & "\Kennzeichen\FBIgelb.ptx")
                My.Computer.FileSystem.DeleteFile(Quellpfad & "\Textures\Kennzeichen.ptx")
                My.Computer.FileSystem.WriteAllBytes(Quellpfad & "\Textures\Kennzeichen.ptx", Design, False)
                MsgBox("Design wurde geändert", vbInformation)

            ElseIf ListBox1.Text = "FBI Weiß" Then

                ' The file name contains ß, so the file on disk must use that exact character.
                Dim Design As Byte() = My.Computer.FileSystem.ReadAllBytes(Quellpfad & "\Kennzeichen\FBIweiß.ptx")
                My.Computer.FileSystem.DeleteFile(Quellpfad & "\Textures\Kennzeichen.ptx")
                My.Computer.FileSystem.WriteAllBytes(Quellpfad & "\Textures\Kennzeichen.ptx", Design, False)
                MsgBox("Design wurde geändert", vbInformation)

            ElseIf ListBox1.Text = "FBI Nevada" Then

                Dim Design As Byte() = My.Computer.FileSystem.ReadAllBytes(Quellpfad & "\Kennzeichen\FBInevada.ptx")
                My.Computer.FileSystem.DeleteFile(Quellpfad & "\Textures\Kennzeichen.ptx")
                My.Computer.FileSystem.WriteAllBytes(Quellpfad & "\Textures\Kennzeichen.ptx", Design, False)
                MsgBox("Design wurde geändert", vbInformation)

            ElseIf ListBox1.Text = "FBI Hawaii" Then

                Dim Design As Byte() = My.Computer.FileSystem.ReadAllBytes(Quellpfad & "\Kennzeichen\FBIhawaii.ptx")
                My.Computer.FileSystem.DeleteFile(Quellpfad & "\Textures\Kennzeichen.ptx")
                My.Computer.FileSystem.WriteAllBytes(Quellpfad & "\Textures\Kennzeichen.ptx", Design, False)
                MsgBox("Design wurde geändert", vbInformation)

            End If

        Catch

            ' Any exception from the read, delete or write ends here.
            MsgBox("Es ist ein Fehler aufgetreten." & vbCrLf & vbCrLf & "Bitte überprüfe ob sich alle Dateien an ihrem Platz befinden und/oder installiere das Add-on neu." & vbCrLf & "Wende dich an PlateMaker per PM auf www.addon-forum.example", vbExclamation)

        End Try

    End Sub

    ''' <summary>
    ''' The order of the items here differs from the order of the branches in the other handlers.
    ''' This does not matter, because matching is done by text only.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ListBox1.Items.Add("Original")
        ListBox1.Items.Add("Wunsch Volvo2")
        ListBox1.Items.Add("FBI Gelb")
        ListBox1.Items.Add("FBI Weiß")
        ListBox1.Items.Add("FBI NYC")
        ListBox1.Items.Add("FBI Nevada")
        ListBox1.Items.Add("FBI Hawaii")
        ' Setting Text selects the matching item, so a click before any user choice applies
        ' Original.
        ListBox1.Text = "Original"

        ' This sets the preview directly, so the first image does not depend on the selection
        ' event firing during load.
        PictureBox2.Image = My.Resources.Original

    End Sub

    ''' <summary>
    ''' Each display string shows the embedded resource named like its .ptx file. Adding a design
    ''' needs an item in Form1_Load, a branch here and a branch in Button1_Click.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        If ListBox1.Text = "Original" Then
            PictureBox2.Image = My.Resources.Original
        ElseIf ListBox1.Text = "Wunsch Volvo2" Then
            PictureBox2.Image = My.Resources.KW1
        ElseIf ListBox1.Text = "FBI NYC" Then
            PictureBox2.Image = My.Resources.FBINYC
        ElseIf ListBox1.Text = "FBI Gelb" Then
            PictureBox2.Image = My.Resources.FBIgelb
        ElseIf ListBox1.Text = "FBI Weiß" Then
            PictureBox2.Image = My.Resources.FBIweiß
        ElseIf ListBox1.Text = "FBI Nevada" Then
            PictureBox2.Image = My.Resources.FBInevada
        ElseIf ListBox1.Text = "FBI Hawaii" Then
            PictureBox2.Image = My.Resources.FBIhawaii
        End If

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
