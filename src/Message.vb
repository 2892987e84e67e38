''' <summary>
''' Shows the saved mailing message: every label and the logo are filled from My.Settings as
''' Parametre stores them, and the five contact lines are joined with CRLF.
''' </summary>
Public Class Message
    Private Sub Message_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lb_entet.Text = My.Settings.Entète
        lb_Activite.Text = My.Settings.Activite
        lb_description.Text = My.Settings.Description
        PictureBox1.ImageLocation = My.Settings.logo
        lb_contacts.Text = "Site : " & My.Settings.Site & vbCrLf &
            "Facebook : " & My.Settings.FaceBook & vbCrLf &
            "Email : " & My.Settings.Email & vbCrLf &
            "YouTube : " & My.Settings.Youtube & vbCrLf &
            "Tel : " & My.Settings.Tel
        ' The labels take the form's colours.
        Me.BackColor = ColorTranslator.FromHtml(My.Settings.bcolor)
        ' HTML colour strings map to RGB, so "#003366" gives Color.FromArgb(0, &H33, &H66), as the
        ' tests check.
        Me.ForeColor = ColorTranslator.FromHtml(My.Settings.fcolor)
    End Sub
End Class
