Imports System.IO

Public Class Form1
    ''' <summary>
    ''' Per-user application data folder, resolved once when the form is built, so any redirection
    ''' of it has to happen before a Form1 is constructed.
    ''' </summary>
    Private dest As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "MailingServices")
    Private fichier As String = Path.Combine(dest, "Email.json")

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Parametre copies the logo into dest, and Email.insertEmail reads the list as JSON.
        Directory.CreateDirectory(dest)
        ' Only a missing file is seeded with an empty JSON array; an existing file, even an empty
        ' one, is left as it is for getAllMail to read.
        If Not File.Exists(fichier) Then
            File.WriteAllText(fichier, "[]")
        End If
        afficher()
    End Sub

    Private Sub afficher()
        ' Each refresh rebuilds the grid's source from the file, so after an add or a delete the
        ' grid shows what is on disk.
        DataGridView1.DataSource = New Email().getAllMail(fichier)
    End Sub

    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        Dim em As New Email
        em.insertEmail(tx_mail.Text, fichier)
        afficher()
    End Sub

    Private Sub MetroButton2_Click(sender As Object, e As EventArgs) Handles MetroButton2.Click
        ' The row's position in the list, which supprimerMail removes.
        Dim em As New Email
        ' This is the grid position, not the id column: with ids 1, 2, 3 left after a delete, id 1
        ' sits at position 0.
        em.supprimerMail(DataGridView1.CurrentRow.Index, fichier)
        afficher()
    End Sub

    Private Sub MetroButton3_Click(sender As Object, e As EventArgs) Handles MetroButton3.Click
        ' Parametre here is the VB default instance, so repeated clicks show the same form rather
        ' than new ones.
        Parametre.Show()
    End Sub
End Class
