<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucOneResponceRIL
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblfEffortId = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtGreska = New System.Windows.Forms.TextBox()
        Me.txtDatumVremeZahteva = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtVremeOdgovora = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtInternetOdziv = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCode = New System.Windows.Forms.TextBox()
        Me.lvIzjave = New System.Windows.Forms.ListView()
        Me.chidBrojLekara = New System.Windows.Forms.ColumnHeader()
        Me.chLekar = New System.Windows.Forms.ColumnHeader()
        Me.chsifraSpecijalnostiLekara = New System.Windows.Forms.ColumnHeader()
        Me.chnazivSpecijalnostiLekara = New System.Windows.Forms.ColumnHeader()
        Me.chsifraUstanoveLekara = New System.Windows.Forms.ColumnHeader()
        Me.chnazivUstanoveLekara = New System.Windows.Forms.ColumnHeader()
        Me.chvaziOd = New System.Windows.Forms.ColumnHeader()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblfEffortId
        '
        Me.lblfEffortId.Location = New System.Drawing.Point(0, 0)
        Me.lblfEffortId.Name = "lblfEffortId"
        Me.lblfEffortId.Size = New System.Drawing.Size(100, 23)
        Me.lblfEffortId.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(8, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 59
        Me.Label19.Text = "Greška"
        '
        'txtGreska
        '
        Me.txtGreska.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGreska.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtGreska.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtGreska.Location = New System.Drawing.Point(8, 64)
        Me.txtGreska.Multiline = True
        Me.txtGreska.Name = "txtGreska"
        Me.txtGreska.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtGreska.Size = New System.Drawing.Size(604, 56)
        Me.txtGreska.TabIndex = 60
        Me.txtGreska.Text = "txtGreska"
        '
        'txtDatumVremeZahteva
        '
        Me.txtDatumVremeZahteva.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDatumVremeZahteva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtDatumVremeZahteva.Location = New System.Drawing.Point(8, 24)
        Me.txtDatumVremeZahteva.Name = "txtDatumVremeZahteva"
        Me.txtDatumVremeZahteva.Size = New System.Drawing.Size(128, 20)
        Me.txtDatumVremeZahteva.TabIndex = 64
        Me.txtDatumVremeZahteva.Text = "txtDatumVremeZahteva"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 16)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "Datum i vreme zahteva"
        '
        'txtVremeOdgovora
        '
        Me.txtVremeOdgovora.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVremeOdgovora.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtVremeOdgovora.Location = New System.Drawing.Point(144, 24)
        Me.txtVremeOdgovora.Name = "txtVremeOdgovora"
        Me.txtVremeOdgovora.Size = New System.Drawing.Size(128, 20)
        Me.txtVremeOdgovora.TabIndex = 66
        Me.txtVremeOdgovora.Text = "txtVremeOdgovora"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(144, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 16)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Datum i vreme obrade"
        '
        'txtInternetOdziv
        '
        Me.txtInternetOdziv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInternetOdziv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtInternetOdziv.Location = New System.Drawing.Point(280, 24)
        Me.txtInternetOdziv.Name = "txtInternetOdziv"
        Me.txtInternetOdziv.Size = New System.Drawing.Size(128, 20)
        Me.txtInternetOdziv.TabIndex = 68
        Me.txtInternetOdziv.Text = "txtInternetOdziv"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(280, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 16)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "Web odziv (msek)"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(144, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "message"
        '
        'txtMessage
        '
        Me.txtMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMessage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtMessage.Location = New System.Drawing.Point(144, 24)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(0, 20)
        Me.txtMessage.TabIndex = 72
        Me.txtMessage.Text = "txtMessage"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "code"
        '
        'txtCode
        '
        Me.txtCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCode.Location = New System.Drawing.Point(8, 24)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(128, 20)
        Me.txtCode.TabIndex = 70
        Me.txtCode.Text = "txtCode"
        '
        'lvIzjave
        '
        Me.lvIzjave.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvIzjave.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chvaziOd, Me.chLekar, Me.chnazivSpecijalnostiLekara, Me.chnazivUstanoveLekara, Me.chidBrojLekara, Me.chsifraSpecijalnostiLekara, Me.chsifraUstanoveLekara})
        Me.lvIzjave.FullRowSelect = True
        Me.lvIzjave.GridLines = True
        Me.lvIzjave.HideSelection = False
        Me.lvIzjave.Location = New System.Drawing.Point(8, 128)
        Me.lvIzjave.MultiSelect = False
        Me.lvIzjave.Name = "lvIzjave"
        Me.lvIzjave.Size = New System.Drawing.Size(604, 264)
        Me.lvIzjave.TabIndex = 73
        Me.lvIzjave.UseCompatibleStateImageBehavior = False
        Me.lvIzjave.View = System.Windows.Forms.View.Details
        '
        'chvaziOd
        '
        Me.chvaziOd.DisplayIndex = 0
        Me.chvaziOd.Text = "Važi od"
        Me.chvaziOd.Width = 72
        '
        'chLekar
        '
        Me.chLekar.DisplayIndex = 1
        Me.chLekar.Text = "Lekar"
        Me.chLekar.Width = 152
        '
        'chnazivSpecijalnostiLekara
        '
        Me.chnazivSpecijalnostiLekara.DisplayIndex = 3
        Me.chnazivSpecijalnostiLekara.Text = "Naziv specijalnosti"
        Me.chnazivSpecijalnostiLekara.Width = 240
        '
        'chnazivUstanoveLekara
        '
        Me.chnazivUstanoveLekara.DisplayIndex = 3
        Me.chnazivUstanoveLekara.Text = "Naziv ustanove"
        Me.chnazivUstanoveLekara.Width = 296
        '
        'chidBrojLekara
        '
        Me.chidBrojLekara.DisplayIndex = 4
        Me.chidBrojLekara.Text = "id Broj Lekara"
        Me.chidBrojLekara.Width = 80
        '
        'chsifraSpecijalnostiLekara
        '
        Me.chsifraSpecijalnostiLekara.DisplayIndex = 5
        Me.chsifraSpecijalnostiLekara.Text = "Šifra specijalnosti"
        Me.chsifraSpecijalnostiLekara.Width = 96
        '
        'chsifraUstanoveLekara
        '
        Me.chsifraUstanoveLekara.DisplayIndex = 6
        Me.chsifraUstanoveLekara.Text = "Šifra ustanove"
        Me.chsifraUstanoveLekara.Width = 96
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtCode)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtMessage)
        Me.Panel1.Location = New System.Drawing.Point(424, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(40, 32)
        Me.Panel1.TabIndex = 74
        Me.Panel1.Visible = False
        '
        'ucOneResponceRIL
        '
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lvIzjave)
        Me.Controls.Add(Me.txtDatumVremeZahteva)
        Me.Controls.Add(Me.txtGreska)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtInternetOdziv)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtVremeOdgovora)
        Me.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "ucOneResponceRIL"
        Me.Size = New System.Drawing.Size(621, 404)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblfEffortId As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtGreska As System.Windows.Forms.TextBox
    Friend WithEvents txtDatumVremeZahteva As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtVremeOdgovora As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtInternetOdziv As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents lvIzjave As System.Windows.Forms.ListView
    Friend WithEvents chidBrojLekara As System.Windows.Forms.ColumnHeader
    Friend WithEvents chLekar As System.Windows.Forms.ColumnHeader
    Friend WithEvents chsifraSpecijalnostiLekara As System.Windows.Forms.ColumnHeader
    Friend WithEvents chnazivSpecijalnostiLekara As System.Windows.Forms.ColumnHeader
    Friend WithEvents chsifraUstanoveLekara As System.Windows.Forms.ColumnHeader
    Friend WithEvents chnazivUstanoveLekara As System.Windows.Forms.ColumnHeader
    Friend WithEvents chvaziOd As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
