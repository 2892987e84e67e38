<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Parametre
    Inherits MetroFramework.Forms.MetroForm
    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Parametre))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tx_tel = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tx_FontColor = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MetroTextBox2 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.tx_description = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MetroTextBox1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.tx_Youtube = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.tx_mail = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.tx_facebook = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.tx_Site = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.tx_Activite = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.tx_entet = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MetroButton5 = New MetroFramework.Controls.MetroButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(25, 417)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(934, 1)
        Me.Label1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tx_tel)
        Me.GroupBox1.Controls.Add(Me.MetroLabel12)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.tx_FontColor)
        Me.GroupBox1.Controls.Add(Me.MetroLabel11)
        Me.GroupBox1.Controls.Add(Me.MetroLabel10)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.MetroTextBox2)
        Me.GroupBox1.Controls.Add(Me.MetroLabel9)
        Me.GroupBox1.Controls.Add(Me.tx_description)
        Me.GroupBox1.Controls.Add(Me.MetroLabel8)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.MetroTextBox1)
        Me.GroupBox1.Controls.Add(Me.MetroLabel7)
        Me.GroupBox1.Controls.Add(Me.tx_Youtube)
        Me.GroupBox1.Controls.Add(Me.MetroLabel4)
        Me.GroupBox1.Controls.Add(Me.tx_mail)
        Me.GroupBox1.Controls.Add(Me.MetroLabel5)
        Me.GroupBox1.Controls.Add(Me.tx_facebook)
        Me.GroupBox1.Controls.Add(Me.MetroLabel6)
        Me.GroupBox1.Controls.Add(Me.tx_Site)
        Me.GroupBox1.Controls.Add(Me.MetroLabel3)
        Me.GroupBox1.Controls.Add(Me.tx_Activite)
        Me.GroupBox1.Controls.Add(Me.MetroLabel2)
        Me.GroupBox1.Controls.Add(Me.tx_entet)
        Me.GroupBox1.Controls.Add(Me.MetroLabel1)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 63)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(910, 328)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'tx_tel
        '
        '
        '
        '
        Me.tx_tel.CustomButton.Image = Nothing
        Me.tx_tel.CustomButton.Location = New System.Drawing.Point(181, 1)
        Me.tx_tel.CustomButton.Name = ""
        Me.tx_tel.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.tx_tel.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.tx_tel.CustomButton.TabIndex = 1
        Me.tx_tel.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.tx_tel.CustomButton.UseSelectable = True
        Me.tx_tel.CustomButton.Visible = False
        Me.tx_tel.Lines = New String(-1) {}
        Me.tx_tel.Location = New System.Drawing.Point(436, 49)
        Me.tx_tel.MaxLength = 32767
        Me.tx_tel.Name = "tx_tel"
        Me.tx_tel.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.tx_tel.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.tx_tel.SelectedText = ""
        Me.tx_tel.SelectionLength = 0
        Me.tx_tel.SelectionStart = 0
        Me.tx_tel.ShortcutsEnabled = True
        Me.tx_tel.Size = New System.Drawing.Size(203, 23)
        Me.tx_tel.TabIndex = 34
        Me.tx_tel.UseSelectable = True
        Me.tx_tel.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.tx_tel.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.Location = New System.Drawing.Point(401, 51)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(26, 19)
        Me.MetroLabel12.TabIndex = 33
        Me.MetroLabel12.Text = "Tel"
        '
        'Button6
        '
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ImageKey = "025-512.png"
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(759, 279)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(45, 23)
        Me.Button6.TabIndex = 32
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Delete1.png")
        Me.ImageList1.Images.SetKeyName(1, "MarkAsPaid.png")
        Me.ImageList1.Images.SetKeyName(2, "remove-image-48.png")
        Me.ImageList1.Images.SetKeyName(3, "025-512.png")
        '
        'tx_FontColor
        '
        '
        '
        '
        Me.tx_FontColor.CustomButton.Image = Nothing
        Me.tx_FontColor.CustomButton.Location = New System.Drawing.Point(181, 1)
        Me.tx_FontColor.CustomButton.Name = ""
        Me.tx_FontColor.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.tx_FontColor.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.tx_FontColor.CustomButton.TabIndex = 1
        Me.tx_FontColor.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.tx_FontColor.CustomButton.UseSelectable = True
        Me.tx_FontColor.CustomButton.Visible = False
        Me.tx_FontColor.Lines = New String(-1) {}
        Me.tx_FontColor.Location = New System.Drawing.Point(550, 279)
        Me.tx_FontColor.MaxLength = 32767
        Me.tx_FontColor.Name = "tx_FontColor"
        Me.tx_FontColor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.tx_FontColor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.tx_FontColor.SelectedText = ""
        Me.tx_FontColor.SelectionLength = 0
        Me.tx_FontColor.SelectionStart = 0
        Me.tx_FontColor.ShortcutsEnabled = True
        Me.tx_FontColor.Size = New System.Drawing.Size(203, 23)
        Me.tx_FontColor.TabIndex = 31
        Me.tx_FontColor.UseCustomBackColor = True
        Me.tx_FontColor.UseCustomForeColor = True
        Me.tx_FontColor.UseSelectable = True
        Me.tx_FontColor.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.tx_FontColor.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel11
        '
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Location = New System.Drawing.Point(436, 281)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(113, 19)
        Me.MetroLabel11.TabIndex = 30
        Me.MetroLabel11.Text = "Couleur de Police"
        '
        'MetroLabel10
        '
        Me.MetroLabel10.Location = New System.Drawing.Point(470, 201)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(420, 25)
        Me.MetroLabel10.TabIndex = 29
        Me.MetroLabel10.Text = "Nb : L'image du logo doit être de format  "".png"" (145 px x 140 px)"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(674, 53)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(114, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        '
        'Button5
        '
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ImageKey = "MarkAsPaid.png"
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(853, 163)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(37, 23)
        Me.Button5.TabIndex = 27
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ImageKey = "025-512.png"
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(794, 163)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 23)
        Me.Button4.TabIndex = 26
        Me.Button4.UseVisualStyleBackColor = True
        '
        'MetroTextBox2
        '
        '
        '
        '
        Me.MetroTextBox2.CustomButton.Image = Nothing
        Me.MetroTextBox2.CustomButton.Location = New System.Drawing.Point(229, 1)
        Me.MetroTextBox2.CustomButton.Name = ""
        Me.MetroTextBox2.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.MetroTextBox2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTextBox2.CustomButton.TabIndex = 1
        Me.MetroTextBox2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTextBox2.CustomButton.UseSelectable = True
        Me.MetroTextBox2.CustomButton.Visible = False
        Me.MetroTextBox2.Lines = New String(-1) {}
        Me.MetroTextBox2.Location = New System.Drawing.Point(537, 163)
        Me.MetroTextBox2.MaxLength = 32767
        Me.MetroTextBox2.Name = "MetroTextBox2"
        Me.MetroTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox2.SelectedText = ""
        Me.MetroTextBox2.SelectionLength = 0
        Me.MetroTextBox2.SelectionStart = 0
        Me.MetroTextBox2.ShortcutsEnabled = True
        Me.MetroTextBox2.Size = New System.Drawing.Size(251, 23)
        Me.MetroTextBox2.TabIndex = 25
        Me.MetroTextBox2.UseCustomBackColor = True
        Me.MetroTextBox2.UseCustomForeColor = True
        Me.MetroTextBox2.UseSelectable = True
        Me.MetroTextBox2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.MetroTextBox2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Location = New System.Drawing.Point(492, 165)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(39, 19)
        Me.MetroLabel9.TabIndex = 24
        Me.MetroLabel9.Text = "Logo"
        '
        'tx_description
        '
        '
        '
        '
        Me.tx_description.CustomButton.Image = Nothing
        Me.tx_description.CustomButton.Location = New System.Drawing.Point(217, 1)
        Me.tx_description.CustomButton.Name = ""
        Me.tx_description.CustomButton.Size = New System.Drawing.Size(73, 73)
        Me.tx_description.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.tx_description.CustomButton.TabIndex = 1
        Me.tx_description.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.tx_description.CustomButton.UseSelectable = True
        Me.tx_description.CustomButton.Visible = False
        Me.tx_description.Lines = New String(-1) {}
        Me.tx_description.Location = New System.Drawing.Point(140, 80)
        Me.tx_description.MaxLength = 32767
        Me.tx_description.Multiline = True
        Me.tx_description.Name = "tx_description"
        Me.tx_description.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.tx_description.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.tx_description.SelectedText = ""
        Me.tx_description.SelectionLength = 0
        Me.tx_description.SelectionStart = 0
        Me.tx_description.ShortcutsEnabled = True
        Me.tx_description.Size = New System.Drawing.Size(291, 75)
        Me.tx_description.TabIndex = 23
        Me.tx_description.UseSelectable = True
        Me.tx_description.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.tx_description.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Location = New System.Drawing.Point(26, 82)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(60, 19)
        Me.MetroLabel8.TabIndex = 22
        Me.MetroLabel8.Text = "Message"
        '
        'Button3
        '
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ImageKey = "025-512.png"
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(349, 277)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.UseVisualStyleBackColor = True
        '
        'MetroTextBox1
        '
        '
        '
        '
        Me.MetroTextBox1.CustomButton.Image = Nothing
        Me.MetroTextBox1.CustomButton.Location = New System.Drawing.Point(181, 1)
        Me.MetroTextBox1.CustomButton.Name = ""
        Me.MetroTextBox1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.MetroTextBox1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTextBox1.CustomButton.TabIndex = 1
        Me.MetroTextBox1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTextBox1.CustomButton.UseSelectable = True
        Me.MetroTextBox1.CustomButton.Visible = False
        Me.MetroTextBox1.Lines = New String(-1) {}
        Me.MetroTextBox1.Location = New System.Drawing.Point(140, 277)
        Me.MetroTextBox1.MaxLength = 32767
        Me.MetroTextBox1.Name = "MetroTextBox1"
        Me.MetroTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox1.SelectedText = ""
        Me.MetroTextBox1.SelectionLength = 0
        Me.MetroTextBox1.SelectionStart = 0
        Me.MetroTextBox1.ShortcutsEnabled = True
        Me.MetroTextBox1.Size = New System.Drawing.Size(203, 23)
        Me.MetroTextBox1.TabIndex = 13
        Me.MetroTextBox1.UseCustomBackColor = True
        Me.MetroTextBox1.UseCustomForeColor = True
        Me.MetroTextBox1.UseSelectable = True
        Me.MetroTextBox1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.MetroTextBox1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Location = New System.Drawing.Point(26, 279)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(108, 19)
        Me.MetroLabel7.TabIndex = 12
        Me.MetroLabel7.Text = "Couleur de Fond"
        '
        'tx_Youtube
        '
        '
        '
        '
        Me.tx_Youtube.CustomButton.Image = Nothing
        Me.tx_Youtube.CustomButton.Location = New System.Drawing.Point(269, 1)
        Me.tx_Youtube.CustomButton.Name = ""
        Me.tx_Youtube.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.tx_Youtube.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.tx_Youtube.CustomButton.TabIndex = 1
        Me.tx_Youtube.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.tx_Youtube.CustomButton.UseSelectable = True
        Me.tx_Youtube.CustomButton.Visible = False
        Me.tx_Youtube.Lines = New String(-1) {}
        Me.tx_Youtube.Location = New System.Drawing.Point(140, 248)
        Me.tx_Youtube.MaxLength = 32767
        Me.tx_Youtube.Name = "tx_Youtube"
        Me.tx_Youtube.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.tx_Youtube.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.tx_Youtube.SelectedText = ""
        Me.tx_Youtube.SelectionLength = 0
        Me.tx_Youtube.SelectionStart = 0
        Me.tx_Youtube.ShortcutsEnabled = True
        Me.tx_Youtube.Size = New System.Drawing.Size(291, 23)
        Me.tx_Youtube.TabIndex = 11
        Me.tx_Youtube.UseSelectable = True
        Me.tx_Youtube.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.tx_Youtube.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(26, 250)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(105, 19)
        Me.MetroLabel4.TabIndex = 10
        Me.MetroLabel4.Text = "Chaine YouTube"
        '
        'tx_mail
        '
        '
        '
        '
        Me.tx_mail.CustomButton.Image = Nothing
        Me.tx_mail.CustomButton.Location = New System.Drawing.Point(269, 1)
        Me.tx_mail.CustomButton.Name = ""
        Me.tx_mail.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.tx_mail.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.tx_mail.CustomButton.TabIndex = 1
        Me.tx_mail.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.tx_mail.CustomButton.UseSelectable = True
        Me.tx_mail.CustomButton.Visible = False
        Me.tx_mail.Lines = New String(-1) {}
        Me.tx_mail.Location = New System.Drawing.Point(140, 219)
        Me.tx_mail.MaxLength = 32767
        Me.tx_mail.Name = "tx_mail"
        Me.tx_mail.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.tx_mail.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.tx_mail.SelectedText = ""
        Me.tx_mail.SelectionLength = 0
        Me.tx_mail.SelectionStart = 0
        Me.tx_mail.ShortcutsEnabled = True
        Me.tx_mail.Size = New System.Drawing.Size(291, 23)
        Me.tx_mail.TabIndex = 9
        Me.tx_mail.UseSelectable = True
        Me.tx_mail.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.tx_mail.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(26, 221)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(91, 19)
        Me.MetroLabel5.TabIndex = 8
        Me.MetroLabel5.Text = "Adresse Email"
        '
        'tx_facebook
        '
        '
        '
        '
        Me.tx_facebook.CustomButton.Image = Nothing
        Me.tx_facebook.CustomButton.Location = New System.Drawing.Point(269, 1)
        Me.tx_facebook.CustomButton.Name = ""
        Me.tx_facebook.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.tx_facebook.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.tx_facebook.CustomButton.TabIndex = 1
        Me.tx_facebook.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.tx_facebook.CustomButton.UseSelectable = True
        Me.tx_facebook.CustomButton.Visible = False
        Me.tx_facebook.Lines = New String(-1) {}
        Me.tx_facebook.Location = New System.Drawing.Point(140, 190)
        Me.tx_facebook.MaxLength = 32767
        Me.tx_facebook.Name = "tx_facebook"
        Me.tx_facebook.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.tx_facebook.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.tx_facebook.SelectedText = ""
        Me.tx_facebook.SelectionLength = 0
        Me.tx_facebook.SelectionStart = 0
        Me.tx_facebook.ShortcutsEnabled = True
        Me.tx_facebook.Size = New System.Drawing.Size(291, 23)
        Me.tx_facebook.TabIndex = 7
        Me.tx_facebook.UseSelectable = True
        Me.tx_facebook.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.tx_facebook.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(26, 192)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(66, 19)
        Me.MetroLabel6.TabIndex = 6
        Me.MetroLabel6.Text = "Facebook"
        '
        'tx_Site
        '
        '
        '
        '
        Me.tx_Site.CustomButton.Image = Nothing
        Me.tx_Site.CustomButton.Location = New System.Drawing.Point(269, 1)
        Me.tx_Site.CustomButton.Name = ""
        Me.tx_Site.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.tx_Site.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.tx_Site.CustomButton.TabIndex = 1
        Me.tx_Site.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.tx_Site.CustomButton.UseSelectable = True
        Me.tx_Site.CustomButton.Visible = False
        Me.tx_Site.Lines = New String(-1) {}
        Me.tx_Site.Location = New System.Drawing.Point(140, 161)
        Me.tx_Site.MaxLength = 32767
        Me.tx_Site.Name = "tx_Site"
        Me.tx_Site.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.tx_Site.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.tx_Site.SelectedText = ""
        Me.tx_Site.SelectionLength = 0
        Me.tx_Site.SelectionStart = 0
        Me.tx_Site.ShortcutsEnabled = True
        Me.tx_Site.Size = New System.Drawing.Size(291, 23)
        Me.tx_Site.TabIndex = 5
        Me.tx_Site.UseSelectable = True
        Me.tx_Site.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.tx_Site.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(26, 163)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(30, 19)
        Me.MetroLabel3.TabIndex = 4
        Me.MetroLabel3.Text = "Site"
        '
        'tx_Activite
        '
        '
        '
        '
        Me.tx_Activite.CustomButton.Image = Nothing
        Me.tx_Activite.CustomButton.Location = New System.Drawing.Point(181, 1)
        Me.tx_Activite.CustomButton.Name = ""
        Me.tx_Activite.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.tx_Activite.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.tx_Activite.CustomButton.TabIndex = 1
        Me.tx_Activite.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.tx_Activite.CustomButton.UseSelectable = True
        Me.tx_Activite.CustomButton.Visible = False
        Me.tx_Activite.Lines = New String(-1) {}
        Me.tx_Activite.Location = New System.Drawing.Point(140, 51)
        Me.tx_Activite.MaxLength = 32767
        Me.tx_Activite.Name = "tx_Activite"
        Me.tx_Activite.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.tx_Activite.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.tx_Activite.SelectedText = ""
        Me.tx_Activite.SelectionLength = 0
        Me.tx_Activite.SelectionStart = 0
        Me.tx_Activite.ShortcutsEnabled = True
        Me.tx_Activite.Size = New System.Drawing.Size(203, 23)
        Me.tx_Activite.TabIndex = 3
        Me.tx_Activite.UseSelectable = True
        Me.tx_Activite.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.tx_Activite.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(26, 53)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(51, 19)
        Me.MetroLabel2.TabIndex = 2
        Me.MetroLabel2.Text = "Activité"
        '
        'tx_entet
        '
        '
        '
        '
        Me.tx_entet.CustomButton.Image = Nothing
        Me.tx_entet.CustomButton.Location = New System.Drawing.Point(181, 1)
        Me.tx_entet.CustomButton.Name = ""
        Me.tx_entet.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.tx_entet.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.tx_entet.CustomButton.TabIndex = 1
        Me.tx_entet.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.tx_entet.CustomButton.UseSelectable = True
        Me.tx_entet.CustomButton.Visible = False
        Me.tx_entet.Lines = New String(-1) {}
        Me.tx_entet.Location = New System.Drawing.Point(140, 22)
        Me.tx_entet.MaxLength = 32767
        Me.tx_entet.Name = "tx_entet"
        Me.tx_entet.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.tx_entet.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.tx_entet.SelectedText = ""
        Me.tx_entet.SelectionLength = 0
        Me.tx_entet.SelectionStart = 0
        Me.tx_entet.ShortcutsEnabled = True
        Me.tx_entet.Size = New System.Drawing.Size(203, 23)
        Me.tx_entet.TabIndex = 1
        Me.tx_entet.UseSelectable = True
        Me.tx_entet.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.tx_entet.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(26, 24)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(85, 19)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "Entéte - Titre"
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ImageKey = "MarkAsPaid.png"
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(897, 453)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(39, 36)
        Me.Button1.TabIndex = 16
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ImageIndex = 0
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(834, 453)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(39, 36)
        Me.Button2.TabIndex = 17
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MetroButton5
        '
        Me.MetroButton5.Location = New System.Drawing.Point(28, 466)
        Me.MetroButton5.Name = "MetroButton5"
        Me.MetroButton5.Size = New System.Drawing.Size(156, 23)
        Me.MetroButton5.TabIndex = 22
        Me.MetroButton5.Text = "Visualiser le message"
        Me.MetroButton5.UseSelectable = True
        '
        'Parametre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 521)
        Me.Controls.Add(Me.MetroButton5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Parametre"
        Me.Text = "Paramètres"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tx_entet As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents tx_Youtube As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel4 As MetroFramework.Controls.MetroLabel
    Friend WithEvents tx_mail As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents tx_facebook As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents tx_Site As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents tx_Activite As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MetroTextBox1 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents tx_description As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel8 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MetroTextBox2 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents MetroLabel10 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents tx_FontColor As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel11 As MetroFramework.Controls.MetroLabel
    Friend WithEvents tx_tel As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel12 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroButton5 As MetroFramework.Controls.MetroButton
End Class
