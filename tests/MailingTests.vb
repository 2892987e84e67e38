' The program's jobs, run through its own forms and classes. The data folder and the settings go
' to a temp folder of their own (XDG_CONFIG_HOME and XDG_DATA_HOME, read by Mono).
Public Class MailingTests
    ''' <summary>
    ''' Shared, so every test in the class uses the same random folder; Form1_Load creates its
    ''' MailingServices subfolder.
    ''' </summary>
    Private Shared ReadOnly home As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly fichier As String

    Public Sub New()
        ' Set before any Form1 exists, because Form1 resolves its data folder in a field
        ' initializer when it is constructed.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", home)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", home)
        fichier = Path.Combine(home, "MailingServices", "Email.json")
        ' xUnit runs the constructor before each test, so every test starts without a list file.
        File.Delete(fichier)
    End Sub

    ''' <summary>
    ''' Its Load creates the folder and file, then each address goes in through the same textbox and
    ''' button a user would use.
    ''' </summary>
    Private Function NouvelleListe(ParamArray adresses As String()) As Form1
        Dim f As New Form1
        f.Show()
        For Each a In adresses
            f.tx_mail.Text = a
            f.MetroButton1.PerformClick()
        Next
        Return f
    End Function

    Private Shared Function Lignes(f As Form1) As String()
        Dim g = f.DataGridView1
        Return Enumerable.Range(0, g.RowCount).Select(Function(i) CStr(g(0, i).Value & " " & g(1, i).Value)).ToArray()
    End Function

    <Fact>
    Public Sub Form1_StartsOnAnEmptyList_AndAddsAddressesWithIds()
        Dim f = NouvelleListe()
        Assert.Equal("[]", File.ReadAllText(fichier))
        Assert.Empty(Lignes(f))
        f.tx_mail.Text = "a@x.fr"
        f.MetroButton1.PerformClick()
        f.tx_mail.Text = "b@x.fr"
        f.MetroButton1.PerformClick()
        ' Ids start at 0 and follow the order the addresses were added.
        Assert.Equal({"0 a@x.fr", "1 b@x.fr"}, Lignes(f))
        Assert.Contains("b@x.fr", File.ReadAllText(fichier))
        f.Close()
    End Sub

    <Fact>
    Public Sub Form1_ListsTheFileAgainAfterARestart()
        ' A fresh form can only show these rows if they were read back from the file.
        NouvelleListe("a@x.fr", "b@x.fr").Close()
        Dim f = NouvelleListe()
        Assert.Equal({"0 a@x.fr", "1 b@x.fr"}, Lignes(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub Form1_DeletesTheSelectedRowByPosition()
        ' The next id is one more than the highest, so none repeats after a delete; the row's position counts.
        Dim f = NouvelleListe("a@x.fr", "b@x.fr", "c@x.fr")
        ' Setting the current cell sets CurrentRow, which is the row MetroButton2 deletes.
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
        f.MetroButton2.PerformClick()
        f.tx_mail.Text = "d@x.fr"
        f.MetroButton1.PerformClick()
        Assert.Equal({"1 b@x.fr", "2 c@x.fr", "3 d@x.fr"}, Lignes(f))
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
        f.MetroButton2.PerformClick()
        Assert.Equal({"2 c@x.fr", "3 d@x.fr"}, Lignes(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub Form1_OpensAnEmptyFileAsAnEmptyList_AndAddsToIt()
        Directory.CreateDirectory(Path.GetDirectoryName(fichier))
        ' An empty file is not seeded by Form1_Load, so it has to read as an empty list as it
        ' stands.
        File.WriteAllText(fichier, "")
        Dim f = NouvelleListe("a@x.fr")
        Assert.Equal({"0 a@x.fr"}, Lignes(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub Email_DeleteOutOfRangeThrowsAndKeepsTheFile()
        NouvelleListe("a@x.fr").Close()
        Dim avant = File.ReadAllText(fichier)
        ' Index 1 is one past the last row of a one-address list.
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() New Email().supprimerMail(1, fichier))
        ' The text must match exactly, so a failed delete writes nothing.
        Assert.Equal(avant, File.ReadAllText(fichier))
    End Sub

    <Fact>
    Public Sub Form1_OpensTheSettings()
        Dim f = NouvelleListe()
        f.MetroButton3.PerformClick()
        ' Single also fails if the click opened more than one Parametre.
        Dim p = Application.OpenForms.OfType(Of Parametre)().Single()
        Assert.True(p.Visible)
        p.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub Parametre_SavesEveryField_AndShowsThemAgain()
        Dim p As New Parametre
        p.Show()
        ' Nine fields get distinct values, "valeur 0" to "valeur 8", so a field saved into the
        ' wrong setting shows up as a mismatch.
        Dim champs = {p.tx_entet, p.tx_Activite, p.tx_description, p.tx_Site, p.tx_facebook, p.tx_mail, p.tx_Youtube, p.tx_tel, p.MetroTextBox2}
        For i = 0 To champs.Length - 1
            champs(i).Text = "valeur " & i
        Next
        p.MetroTextBox1.Text = "#102030"
        p.tx_FontColor.Text = "#405060"
        p.Button1.PerformClick()
        p.Close()
        ' Reload drops the in-memory values, so the second form can only show what Button1
        ' persisted.
        MailingService.My.Settings.Reload()
        Dim q As New Parametre
        q.Show()
        champs = {q.tx_entet, q.tx_Activite, q.tx_description, q.tx_Site, q.tx_facebook, q.tx_mail, q.tx_Youtube, q.tx_tel, q.MetroTextBox2}
        Assert.Equal(Enumerable.Range(0, champs.Length).Select(Function(i) "valeur " & i), champs.Select(Function(c) c.Text))
        Assert.Equal("#102030", q.MetroTextBox1.Text)
        ' The colour boxes are expected to take the parsed colour as their BackColor: "#102030"
        ' gives 16, 32, 48.
        Assert.Equal(Color.FromArgb(&H10, &H20, &H30), q.MetroTextBox1.BackColor)
        Assert.Equal(Color.FromArgb(&H40, &H50, &H60), q.tx_FontColor.BackColor)
        q.Close()
    End Sub

    <Fact>
    Public Sub Parametre_Button5SavesTheLogoPath()
        Dim p As New Parametre
        p.Show()
        p.Button5.PerformClick()
        p.Close()
        MailingService.My.Settings.Reload()
        ' The expected path lies under the redirected data folder, named Logo.png.
        Assert.Equal(Path.Combine(home, "MailingServices", "Logo.png"), MailingService.My.Settings.logo)
    End Sub

    <Fact>
    Public Sub Message_ShowsTheSavedMessage()
        Dim p As New Parametre
        p.Show()
        p.tx_entet.Text = "Titre"
        p.tx_description.Text = "Le texte"
        p.tx_tel.Text = "0102"
        p.MetroTextBox1.Text = "#003366"
        p.tx_FontColor.Text = "#FFCC00"
        p.Button1.PerformClick()
        ' MetroButton5 opens the Message form, which reads the values Button1 has just saved.
        p.MetroButton5.PerformClick()
        Dim m = Application.OpenForms.OfType(Of MailingService.Message)().Single()
        Assert.Equal("Titre", m.lb_entet.Text)
        Assert.Equal("Le texte", m.lb_description.Text)
        Assert.Contains("Tel : 0102", m.lb_contacts.Text)
        Assert.Equal(Color.FromArgb(0, &H33, &H66), m.BackColor)
        Assert.Equal(Color.FromArgb(&HFF, &HCC, 0), m.lb_entet.ForeColor)
        m.Close()
        p.Close()
    End Sub
End Class
