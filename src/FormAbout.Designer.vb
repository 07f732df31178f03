<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAbout))
        Me.btn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pct = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pctMail = New System.Windows.Forms.PictureBox()
        Me.pctWebSite = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lnkMail = New System.Windows.Forms.LinkLabel()
        Me.lnkWebSite = New System.Windows.Forms.LinkLabel()
        Me.lnkTimeToRace = New System.Windows.Forms.LinkLabel()
        Me.pctTimeToRace = New System.Windows.Forms.PictureBox()
        Me.lnkFacebook = New System.Windows.Forms.LinkLabel()
        Me.pctFacebook = New System.Windows.Forms.PictureBox()
        CType(Me.pct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctWebSite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctTimeToRace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctFacebook, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn
        '
        Me.btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn.Location = New System.Drawing.Point(125, 382)
        Me.btn.Name = "btn"
        Me.btn.Size = New System.Drawing.Size(75, 25)
        Me.btn.TabIndex = 0
        Me.btn.Text = "OK"
        Me.btn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 50)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Via Esempio, 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "00000 - Citta Esempio (XX) - Italia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cod. F" & _
    "isc. e Part. IVA IT00000000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pct
        '
        Me.pct.BackgroundImage = My.Resources.Resources.DorveTra1
        Me.pct.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pct.Location = New System.Drawing.Point(87, 12)
        Me.pct.Name = "pct"
        Me.pct.Size = New System.Drawing.Size(150, 100)
        Me.pct.TabIndex = 2
        Me.pct.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(300, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "DITTA ESEMPIO SRL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pctMail
        '
        Me.pctMail.BackgroundImage = My.Resources.Resources.Mail
        Me.pctMail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctMail.Location = New System.Drawing.Point(12, 203)
        Me.pctMail.Name = "pctMail"
        Me.pctMail.Size = New System.Drawing.Size(25, 25)
        Me.pctMail.TabIndex = 5
        Me.pctMail.TabStop = False
        '
        'pctWebSite
        '
        Me.pctWebSite.BackgroundImage = My.Resources.Resources.WebSite
        Me.pctWebSite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctWebSite.Location = New System.Drawing.Point(12, 234)
        Me.pctWebSite.Name = "pctWebSite"
        Me.pctWebSite.Size = New System.Drawing.Size(25, 25)
        Me.pctWebSite.TabIndex = 7
        Me.pctWebSite.TabStop = False
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 338)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(300, 25)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Immagini https://icons8.com"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnkMail
        '
        Me.lnkMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lnkMail.Location = New System.Drawing.Point(43, 203)
        Me.lnkMail.Name = "lnkMail"
        Me.lnkMail.Size = New System.Drawing.Size(269, 25)
        Me.lnkMail.TabIndex = 11
        Me.lnkMail.TabStop = True
        Me.lnkMail.Text = "info@company.example"
        Me.lnkMail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnkWebSite
        '
        Me.lnkWebSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lnkWebSite.Location = New System.Drawing.Point(43, 234)
        Me.lnkWebSite.Name = "lnkWebSite"
        Me.lnkWebSite.Size = New System.Drawing.Size(269, 25)
        Me.lnkWebSite.TabIndex = 12
        Me.lnkWebSite.TabStop = True
        Me.lnkWebSite.Text = "https://www.company.example/"
        Me.lnkWebSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnkTimeToRace
        '
        Me.lnkTimeToRace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lnkTimeToRace.Location = New System.Drawing.Point(43, 265)
        Me.lnkTimeToRace.Name = "lnkTimeToRace"
        Me.lnkTimeToRace.Size = New System.Drawing.Size(269, 25)
        Me.lnkTimeToRace.TabIndex = 14
        Me.lnkTimeToRace.TabStop = True
        Me.lnkTimeToRace.Text = "https://timing.company.example/"
        Me.lnkTimeToRace.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctTimeToRace
        '
        Me.pctTimeToRace.BackgroundImage = My.Resources.Resources.Time
        Me.pctTimeToRace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctTimeToRace.Location = New System.Drawing.Point(12, 265)
        Me.pctTimeToRace.Name = "pctTimeToRace"
        Me.pctTimeToRace.Size = New System.Drawing.Size(25, 25)
        Me.pctTimeToRace.TabIndex = 13
        Me.pctTimeToRace.TabStop = False
        '
        'lnkFacebook
        '
        Me.lnkFacebook.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lnkFacebook.Location = New System.Drawing.Point(43, 296)
        Me.lnkFacebook.Name = "lnkFacebook"
        Me.lnkFacebook.Size = New System.Drawing.Size(269, 25)
        Me.lnkFacebook.TabIndex = 16
        Me.lnkFacebook.TabStop = True
        Me.lnkFacebook.Text = "Facebook"
        Me.lnkFacebook.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctFacebook
        '
        Me.pctFacebook.BackgroundImage = My.Resources.Resources.Facebook
        Me.pctFacebook.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctFacebook.Location = New System.Drawing.Point(12, 296)
        Me.pctFacebook.Name = "pctFacebook"
        Me.pctFacebook.Size = New System.Drawing.Size(25, 25)
        Me.pctFacebook.TabIndex = 15
        Me.pctFacebook.TabStop = False
        '
        'FormAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(327, 415)
        Me.Controls.Add(Me.lnkFacebook)
        Me.Controls.Add(Me.pctFacebook)
        Me.Controls.Add(Me.lnkTimeToRace)
        Me.Controls.Add(Me.pctTimeToRace)
        Me.Controls.Add(Me.lnkWebSite)
        Me.Controls.Add(Me.lnkMail)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pctWebSite)
        Me.Controls.Add(Me.pctMail)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pct)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.pct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctWebSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctTimeToRace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctFacebook, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pct As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pctMail As System.Windows.Forms.PictureBox
    Friend WithEvents pctWebSite As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lnkMail As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkWebSite As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTimeToRace As System.Windows.Forms.LinkLabel
    Friend WithEvents pctTimeToRace As System.Windows.Forms.PictureBox
    Friend WithEvents lnkFacebook As System.Windows.Forms.LinkLabel
    Friend WithEvents pctFacebook As System.Windows.Forms.PictureBox
End Class
