' Settings form for branding and contact details kept in My.Settings. Load copies each setting
' into its control, and Button1 writes the controls back and saves. The color pickers change the
' color setting in memory right away, but it is only saved later by Button1 or Button5. A chosen
' logo is copied to a fixed file in the user's roaming application data folder. Button2 asks for
' confirmation: Yes saves and closes, No closes without saving, and Cancel keeps the form open.
Imports System.IO

Public Class Parametre
    ''' <summary>
    ''' The logo copy is always named Logo.png in this folder, so each new pick replaces the
    ''' previous one.
    ''' </summary>
    Private dest As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "MailingServices")
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' On Cancel, the text box and the setting stay unchanged.
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            MetroTextBox1.Text = ColorTranslator.ToHtml(ColorDialog1.Color)
            MetroTextBox1.BackColor = ColorDialog1.Color
            My.Settings.bcolor = ColorTranslator.ToHtml(ColorDialog1.Color)
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' ShowDialog's result is ignored, so FileName is cleared first; a cancelled dialog then
        ' leaves it empty, and the check below skips the copy.
        OpenFileDialog1.FileName = Nothing
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> Nothing Then
            PictureBox1.ImageLocation = OpenFileDialog1.FileName
            ' If the stored logo itself is picked, deleting it and then copying it would destroy
            ' the only file, so full paths are compared case-insensitively.
            If String.Equals(Path.GetFullPath(OpenFileDialog1.FileName), Path.GetFullPath(Path.Combine(dest, "Logo.png")), StringComparison.OrdinalIgnoreCase) Then
                ' The stored logo itself was picked: it is already in place.
            ElseIf File.Exists(Path.Combine(dest, "Logo.png")) Then
                ' File.Copy without overwrite fails if the target exists, so the old copy is
                ' deleted first.
                File.Delete(Path.Combine(dest, "Logo.png"))
                File.Copy(OpenFileDialog1.FileName, Path.Combine(dest, "Logo.png"))
            Else
                File.Copy(OpenFileDialog1.FileName, Path.Combine(dest, "Logo.png"))
            End If
            ' The text box shows the stored copy's path, not the picked path, and Button1 saves
            ' that value.
            MetroTextBox2.Text = Path.Combine(dest, "Logo.png")
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Save writes all settings, including any color already chosen but not yet saved.
        My.Settings.logo = Path.Combine(dest, "Logo.png")
        My.Settings.Save()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim msg As MsgBoxResult = MsgBox("voulez vous enregistre les modification", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, "confiramation")
        If msg = MsgBoxResult.Yes Then
            ' Button1_Click never reads sender or e, so Nothing is passed for both.
            Button1_Click(Nothing, Nothing)
            Me.Close()
        ElseIf msg = MsgBoxResult.No Then
            Me.Close()
        End If
    End Sub

    Private Sub Parametre_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        PictureBox1.ImageLocation = My.Settings.logo
        MetroTextBox2.Text = My.Settings.logo
        tx_Activite.Text = My.Settings.Activite
        tx_description.Text = My.Settings.Description
        tx_entet.Text = My.Settings.Entète
        tx_facebook.Text = My.Settings.FaceBook
        tx_mail.Text = My.Settings.Email
        tx_Youtube.Text = My.Settings.Youtube
        MetroTextBox1.Text = My.Settings.bcolor
        ' The stored HTML string, such as "#FF0000", is parsed back into the box's background.
        MetroTextBox1.BackColor = ColorTranslator.FromHtml(My.Settings.bcolor)
        tx_FontColor.Text = My.Settings.fcolor
        tx_FontColor.BackColor = ColorTranslator.FromHtml(My.Settings.fcolor)

        tx_Site.Text = My.Settings.Site
        tx_tel.Text = My.Settings.Tel

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            tx_FontColor.Text = ColorTranslator.ToHtml(ColorDialog1.Color)
            tx_FontColor.BackColor = ColorDialog1.Color
            My.Settings.fcolor = ColorTranslator.ToHtml(ColorDialog1.Color)
        End If
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.logo = PictureBox1.ImageLocation
        ' This value replaces the one just assigned, so the text box decides the saved logo.
        My.Settings.logo = MetroTextBox2.Text
        My.Settings.Activite = tx_Activite.Text
        My.Settings.Description = tx_description.Text
        My.Settings.Entète = tx_entet.Text
        My.Settings.FaceBook = tx_facebook.Text
        My.Settings.Email = tx_mail.Text
        My.Settings.Youtube = tx_Youtube.Text
        My.Settings.fcolor = tx_FontColor.Text
        ' Colors are saved from the text boxes, so text typed there overrides the picker.
        My.Settings.bcolor = MetroTextBox1.Text
        My.Settings.Site = tx_Site.Text
        My.Settings.Tel = tx_tel.Text
        My.Settings.Save()

    End Sub

    Private Sub MetroButton5_Click(sender As Object, e As EventArgs) Handles MetroButton5.Click
        ' Show opens the form without blocking this one.
        Message.Show()
    End Sub
End Class
