<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Message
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lb_entet = New MetroFramework.Controls.MetroLabel()
        Me.lb_Activite = New MetroFramework.Controls.MetroLabel()
        Me.lb_description = New MetroFramework.Controls.MetroLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lb_contacts = New MetroFramework.Controls.MetroLabel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lb_entet
        '
        Me.lb_entet.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lb_entet.Location = New System.Drawing.Point(26, 63)
        Me.lb_entet.Name = "lb_entet"
        Me.lb_entet.Size = New System.Drawing.Size(420, 30)
        Me.lb_entet.TabIndex = 0
        '
        'lb_Activite
        '
        Me.lb_Activite.Location = New System.Drawing.Point(26, 100)
        Me.lb_Activite.Name = "lb_Activite"
        Me.lb_Activite.Size = New System.Drawing.Size(420, 23)
        Me.lb_Activite.TabIndex = 1
        '
        'lb_description
        '
        Me.lb_description.Location = New System.Drawing.Point(26, 170)
        Me.lb_description.Name = "lb_description"
        Me.lb_description.Size = New System.Drawing.Size(580, 120)
        Me.lb_description.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(460, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(145, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'lb_contacts
        '
        Me.lb_contacts.Location = New System.Drawing.Point(26, 300)
        Me.lb_contacts.Name = "lb_contacts"
        Me.lb_contacts.Size = New System.Drawing.Size(580, 100)
        Me.lb_contacts.TabIndex = 4
        '
        'Message
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 420)
        Me.Controls.Add(Me.lb_contacts)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lb_description)
        Me.Controls.Add(Me.lb_Activite)
        Me.Controls.Add(Me.lb_entet)
        Me.Name = "Message"
        Me.Text = "Message"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lb_entet As MetroFramework.Controls.MetroLabel
    Friend WithEvents lb_Activite As MetroFramework.Controls.MetroLabel
    Friend WithEvents lb_description As MetroFramework.Controls.MetroLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_contacts As MetroFramework.Controls.MetroLabel
End Class
