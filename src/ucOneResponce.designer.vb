<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucOneResponce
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblfEffortId = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtSrednjeIme = New System.Windows.Forms.TextBox()
        Me.txtGreska = New System.Windows.Forms.TextBox()
        Me.txtLBO = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtFilijala = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtBZK = New System.Windows.Forms.TextBox()
        Me.txtPrezime = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtIme = New System.Windows.Forms.TextBox()
        Me.lblSrednjeIme = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtUpozorenje = New System.Windows.Forms.TextBox()
        Me.txtSrodstvo = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtBroj = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtUlica = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtOpstina = New System.Windows.Forms.TextBox()
        Me.txtDatumOdjave = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtDatumPonistavanja = New System.Windows.Forms.TextBox()
        Me.txtOverenaDo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtTrajno = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPOO = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtOO = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtIspostava = New System.Windows.Forms.TextBox()
        Me.txtJMBG = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtJMBGNosioca = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtLBONosioca = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtBZKNosioca = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtPrezimeNosioca = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtImeNosioca = New System.Windows.Forms.TextBox()
        Me.txtDatumVremeZahteva = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtVremeOdgovora = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtInternetOdziv = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDrzavaNaziv = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDrzavaOznaka = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtObveznikPibJmbg = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtObveznikNaziv = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtObveznikSediste = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtAktivnaPolisa = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtOOCR = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        'txtSrednjeIme
        '
        Me.txtSrednjeIme.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSrednjeIme.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSrednjeIme.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSrednjeIme.Location = New System.Drawing.Point(8, 232)
        Me.txtSrednjeIme.Name = "txtSrednjeIme"
        Me.txtSrednjeIme.Size = New System.Drawing.Size(128, 20)
        Me.txtSrednjeIme.TabIndex = 41
        Me.txtSrednjeIme.Text = "txtSrednjeIme"
        '
        'txtGreska
        '
        Me.txtGreska.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtGreska.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtGreska.Location = New System.Drawing.Point(8, 64)
        Me.txtGreska.Multiline = True
        Me.txtGreska.Name = "txtGreska"
        Me.txtGreska.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtGreska.Size = New System.Drawing.Size(568, 56)
        Me.txtGreska.TabIndex = 60
        Me.txtGreska.Text = "txtGreska"
        '
        'txtLBO
        '
        Me.txtLBO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtLBO.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLBO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLBO.Location = New System.Drawing.Point(8, 72)
        Me.txtLBO.Name = "txtLBO"
        Me.txtLBO.Size = New System.Drawing.Size(128, 20)
        Me.txtLBO.TabIndex = 43
        Me.txtLBO.Text = "txtLBO"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(8, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 16)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "LBO"
        '
        'txtFilijala
        '
        Me.txtFilijala.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFilijala.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtFilijala.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilijala.Location = New System.Drawing.Point(280, 72)
        Me.txtFilijala.Name = "txtFilijala"
        Me.txtFilijala.Size = New System.Drawing.Size(128, 20)
        Me.txtFilijala.TabIndex = 39
        Me.txtFilijala.Text = "txtFilijala"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(280, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Filijala"
        '
        'txtBZK
        '
        Me.txtBZK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBZK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBZK.Location = New System.Drawing.Point(144, 72)
        Me.txtBZK.Name = "txtBZK"
        Me.txtBZK.Size = New System.Drawing.Size(128, 22)
        Me.txtBZK.TabIndex = 51
        Me.txtBZK.Text = "txtBZK"
        '
        'txtPrezime
        '
        Me.txtPrezime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPrezime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrezime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrezime.Location = New System.Drawing.Point(8, 152)
        Me.txtPrezime.Name = "txtPrezime"
        Me.txtPrezime.Size = New System.Drawing.Size(128, 20)
        Me.txtPrezime.TabIndex = 35
        Me.txtPrezime.Text = "txtPrezime"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 176)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 16)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Ime"
        '
        'txtIme
        '
        Me.txtIme.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtIme.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtIme.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIme.Location = New System.Drawing.Point(8, 192)
        Me.txtIme.Name = "txtIme"
        Me.txtIme.Size = New System.Drawing.Size(128, 20)
        Me.txtIme.TabIndex = 37
        Me.txtIme.Text = "txtIme"
        '
        'lblSrednjeIme
        '
        Me.lblSrednjeIme.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSrednjeIme.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSrednjeIme.Location = New System.Drawing.Point(8, 216)
        Me.lblSrednjeIme.Name = "lblSrednjeIme"
        Me.lblSrednjeIme.Size = New System.Drawing.Size(128, 16)
        Me.lblSrednjeIme.TabIndex = 40
        Me.lblSrednjeIme.Text = "SrednjeIme"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Prezime"
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(144, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(128, 16)
        Me.Label30.TabIndex = 50
        Me.Label30.Text = "BZK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtAktivnaPolisa)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.txtUpozorenje)
        Me.GroupBox1.Controls.Add(Me.txtOOCR)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.txtBroj)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txtUlica)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.txtOpstina)
        Me.GroupBox1.Controls.Add(Me.txtDatumOdjave)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txtDatumPonistavanja)
        Me.GroupBox1.Controls.Add(Me.txtOverenaDo)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtTrajno)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtPOO)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtOO)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtIspostava)
        Me.GroupBox1.Controls.Add(Me.txtJMBG)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtLBO)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtBZK)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.txtPrezime)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtIme)
        Me.GroupBox1.Controls.Add(Me.lblSrednjeIme)
        Me.GroupBox1.Controls.Add(Me.txtSrednjeIme)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtFilijala)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 304)
        Me.GroupBox1.TabIndex = 61
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Osiguranik"
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(192, 16)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "Osnov oslobađanja od participacije"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(8, 216)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 16)
        Me.Label22.TabIndex = 82
        Me.Label22.Text = "Srodstvo"
        '
        'txtUpozorenje
        '
        Me.txtUpozorenje.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtUpozorenje.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUpozorenje.Location = New System.Drawing.Point(8, 32)
        Me.txtUpozorenje.Name = "txtUpozorenje"
        Me.txtUpozorenje.Size = New System.Drawing.Size(128, 20)
        Me.txtUpozorenje.TabIndex = 65
        Me.txtUpozorenje.Text = "txtUpozorenje"
        '
        'txtSrodstvo
        '
        Me.txtSrodstvo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSrodstvo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSrodstvo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSrodstvo.Location = New System.Drawing.Point(8, 232)
        Me.txtSrodstvo.Name = "txtSrodstvo"
        Me.txtSrodstvo.Size = New System.Drawing.Size(128, 20)
        Me.txtSrodstvo.TabIndex = 83
        Me.txtSrodstvo.Text = "txtSrodstvo"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(280, 256)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(128, 16)
        Me.Label23.TabIndex = 80
        Me.Label23.Text = "Broj"
        '
        'txtBroj
        '
        Me.txtBroj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBroj.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBroj.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBroj.Location = New System.Drawing.Point(280, 272)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Size = New System.Drawing.Size(128, 20)
        Me.txtBroj.TabIndex = 81
        Me.txtBroj.Text = "txtBroj"
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(144, 256)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(128, 16)
        Me.Label24.TabIndex = 78
        Me.Label24.Text = "Ulica"
        '
        'txtUlica
        '
        Me.txtUlica.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtUlica.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtUlica.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUlica.Location = New System.Drawing.Point(144, 272)
        Me.txtUlica.Name = "txtUlica"
        Me.txtUlica.Size = New System.Drawing.Size(128, 20)
        Me.txtUlica.TabIndex = 79
        Me.txtUlica.Text = "txtUlica"
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(8, 256)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(128, 16)
        Me.Label25.TabIndex = 76
        Me.Label25.Text = "Opština"
        '
        'txtOpstina
        '
        Me.txtOpstina.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOpstina.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpstina.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOpstina.Location = New System.Drawing.Point(8, 272)
        Me.txtOpstina.Name = "txtOpstina"
        Me.txtOpstina.Size = New System.Drawing.Size(128, 20)
        Me.txtOpstina.TabIndex = 77
        Me.txtOpstina.Text = "txtOpstina"
        '
        'txtDatumOdjave
        '
        Me.txtDatumOdjave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDatumOdjave.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatumOdjave.Location = New System.Drawing.Point(144, 192)
        Me.txtDatumOdjave.Name = "txtDatumOdjave"
        Me.txtDatumOdjave.Size = New System.Drawing.Size(128, 22)
        Me.txtDatumOdjave.TabIndex = 73
        Me.txtDatumOdjave.Text = "txtDatumOdjave"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(144, 176)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 16)
        Me.Label16.TabIndex = 72
        Me.Label16.Text = "Datum odjave"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(144, 216)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(128, 16)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "Datum poništavanja"
        '
        'txtDatumPonistavanja
        '
        Me.txtDatumPonistavanja.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDatumPonistavanja.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDatumPonistavanja.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatumPonistavanja.Location = New System.Drawing.Point(144, 232)
        Me.txtDatumPonistavanja.Name = "txtDatumPonistavanja"
        Me.txtDatumPonistavanja.Size = New System.Drawing.Size(128, 20)
        Me.txtDatumPonistavanja.TabIndex = 71
        Me.txtDatumPonistavanja.Text = "txtDatumPonistavanja"
        '
        'txtOverenaDo
        '
        Me.txtOverenaDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOverenaDo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOverenaDo.Location = New System.Drawing.Point(144, 112)
        Me.txtOverenaDo.Name = "txtOverenaDo"
        Me.txtOverenaDo.Size = New System.Drawing.Size(128, 22)
        Me.txtOverenaDo.TabIndex = 69
        Me.txtOverenaDo.Text = "txtOverenaDo"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(144, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 16)
        Me.Label15.TabIndex = 68
        Me.Label15.Text = "Overena do"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(144, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "Trajno"
        '
        'txtTrajno
        '
        Me.txtTrajno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTrajno.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTrajno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTrajno.Location = New System.Drawing.Point(144, 152)
        Me.txtTrajno.Name = "txtTrajno"
        Me.txtTrajno.Size = New System.Drawing.Size(128, 20)
        Me.txtTrajno.TabIndex = 63
        Me.txtTrajno.Text = "txtTrajno"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(280, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 16)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "POO"
        '
        'txtPOO
        '
        Me.txtPOO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPOO.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPOO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPOO.Location = New System.Drawing.Point(280, 192)
        Me.txtPOO.Name = "txtPOO"
        Me.txtPOO.Size = New System.Drawing.Size(128, 20)
        Me.txtPOO.TabIndex = 59
        Me.txtPOO.Text = "txtPOO"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(280, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 16)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = "OO"
        '
        'txtOO
        '
        Me.txtOO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOO.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOO.Location = New System.Drawing.Point(280, 152)
        Me.txtOO.Name = "txtOO"
        Me.txtOO.Size = New System.Drawing.Size(128, 20)
        Me.txtOO.TabIndex = 57
        Me.txtOO.Text = "txtOO"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(280, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Ispostava"
        '
        'txtIspostava
        '
        Me.txtIspostava.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtIspostava.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtIspostava.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIspostava.Location = New System.Drawing.Point(280, 112)
        Me.txtIspostava.Name = "txtIspostava"
        Me.txtIspostava.Size = New System.Drawing.Size(128, 20)
        Me.txtIspostava.TabIndex = 55
        Me.txtIspostava.Text = "txtIspostava"
        '
        'txtJMBG
        '
        Me.txtJMBG.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtJMBG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJMBG.Location = New System.Drawing.Point(8, 112)
        Me.txtJMBG.Name = "txtJMBG"
        Me.txtJMBG.Size = New System.Drawing.Size(128, 22)
        Me.txtJMBG.TabIndex = 53
        Me.txtJMBG.Text = "txtJMBG"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 16)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "JMBG"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txtJMBGNosioca)
        Me.GroupBox2.Controls.Add(Me.txtSrodstvo)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.txtLBONosioca)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.txtBZKNosioca)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.txtPrezimeNosioca)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.txtImeNosioca)
        Me.GroupBox2.Location = New System.Drawing.Point(432, 128)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(144, 304)
        Me.GroupBox2.TabIndex = 62
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Nosilac"
        '
        'txtJMBGNosioca
        '
        Me.txtJMBGNosioca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJMBGNosioca.Location = New System.Drawing.Point(8, 72)
        Me.txtJMBGNosioca.Name = "txtJMBGNosioca"
        Me.txtJMBGNosioca.Size = New System.Drawing.Size(128, 22)
        Me.txtJMBGNosioca.TabIndex = 63
        Me.txtJMBGNosioca.Text = "txtJMBGNosioca"
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(8, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 16)
        Me.Label26.TabIndex = 62
        Me.Label26.Text = "JMBG"
        '
        'txtLBONosioca
        '
        Me.txtLBONosioca.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLBONosioca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLBONosioca.Location = New System.Drawing.Point(8, 32)
        Me.txtLBONosioca.Name = "txtLBONosioca"
        Me.txtLBONosioca.Size = New System.Drawing.Size(128, 20)
        Me.txtLBONosioca.TabIndex = 59
        Me.txtLBONosioca.Text = "txtLBONosioca"
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(8, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(128, 16)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "LBO"
        '
        'txtBZKNosioca
        '
        Me.txtBZKNosioca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBZKNosioca.Location = New System.Drawing.Point(8, 112)
        Me.txtBZKNosioca.Name = "txtBZKNosioca"
        Me.txtBZKNosioca.Size = New System.Drawing.Size(128, 22)
        Me.txtBZKNosioca.TabIndex = 61
        Me.txtBZKNosioca.Text = "txtBZKNosioca"
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(8, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(128, 16)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = "BZK"
        '
        'txtPrezimeNosioca
        '
        Me.txtPrezimeNosioca.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrezimeNosioca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrezimeNosioca.Location = New System.Drawing.Point(8, 152)
        Me.txtPrezimeNosioca.Name = "txtPrezimeNosioca"
        Me.txtPrezimeNosioca.Size = New System.Drawing.Size(128, 20)
        Me.txtPrezimeNosioca.TabIndex = 55
        Me.txtPrezimeNosioca.Text = "txtPrezimeNosioca"
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(8, 136)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(128, 16)
        Me.Label29.TabIndex = 54
        Me.Label29.Text = "Prezime"
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(8, 176)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(128, 16)
        Me.Label31.TabIndex = 56
        Me.Label31.Text = "Ime"
        '
        'txtImeNosioca
        '
        Me.txtImeNosioca.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtImeNosioca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtImeNosioca.Location = New System.Drawing.Point(8, 192)
        Me.txtImeNosioca.Name = "txtImeNosioca"
        Me.txtImeNosioca.Size = New System.Drawing.Size(128, 20)
        Me.txtImeNosioca.TabIndex = 57
        Me.txtImeNosioca.Text = "txtImeNosioca"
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
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 440)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(297, 15)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "Napomena: Double click na text box kopira tekst u clipboard"
        '
        'txtDrzavaNaziv
        '
        Me.txtDrzavaNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDrzavaNaziv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDrzavaNaziv.Location = New System.Drawing.Point(8, 192)
        Me.txtDrzavaNaziv.Name = "txtDrzavaNaziv"
        Me.txtDrzavaNaziv.Size = New System.Drawing.Size(240, 22)
        Me.txtDrzavaNaziv.TabIndex = 86
        Me.txtDrzavaNaziv.Text = "txtDrzavaNaziv"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(8, 176)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 16)
        Me.Label14.TabIndex = 85
        Me.Label14.Text = "Država naziv"
        '
        'txtDrzavaOznaka
        '
        Me.txtDrzavaOznaka.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDrzavaOznaka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDrzavaOznaka.Location = New System.Drawing.Point(8, 152)
        Me.txtDrzavaOznaka.Name = "txtDrzavaOznaka"
        Me.txtDrzavaOznaka.Size = New System.Drawing.Size(128, 20)
        Me.txtDrzavaOznaka.TabIndex = 82
        Me.txtDrzavaOznaka.Text = "txtDrzavaOznaka"
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(8, 136)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 16)
        Me.Label18.TabIndex = 81
        Me.Label18.Text = "Država oznaka"
        '
        'txtObveznikPibJmbg
        '
        Me.txtObveznikPibJmbg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtObveznikPibJmbg.Location = New System.Drawing.Point(8, 112)
        Me.txtObveznikPibJmbg.Name = "txtObveznikPibJmbg"
        Me.txtObveznikPibJmbg.Size = New System.Drawing.Size(128, 22)
        Me.txtObveznikPibJmbg.TabIndex = 84
        Me.txtObveznikPibJmbg.Text = "txtObveznikPibJmbg"
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(8, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 16)
        Me.Label21.TabIndex = 83
        Me.Label21.Text = "Obveznik PIB ili JMBG"
        '
        'txtObveznikNaziv
        '
        Me.txtObveznikNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObveznikNaziv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtObveznikNaziv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtObveznikNaziv.Location = New System.Drawing.Point(8, 32)
        Me.txtObveznikNaziv.Name = "txtObveznikNaziv"
        Me.txtObveznikNaziv.Size = New System.Drawing.Size(240, 20)
        Me.txtObveznikNaziv.TabIndex = 78
        Me.txtObveznikNaziv.Text = "txtObveznikNaziv"
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(8, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(128, 16)
        Me.Label32.TabIndex = 77
        Me.Label32.Text = "Obveznik naziv"
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(8, 56)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(128, 16)
        Me.Label33.TabIndex = 79
        Me.Label33.Text = "Obveznik sedište"
        '
        'txtObveznikSediste
        '
        Me.txtObveznikSediste.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObveznikSediste.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtObveznikSediste.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtObveznikSediste.Location = New System.Drawing.Point(8, 72)
        Me.txtObveznikSediste.Name = "txtObveznikSediste"
        Me.txtObveznikSediste.Size = New System.Drawing.Size(240, 20)
        Me.txtObveznikSediste.TabIndex = 80
        Me.txtObveznikSediste.Text = "txtObveznikSediste"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.txtDrzavaNaziv)
        Me.GroupBox3.Controls.Add(Me.txtObveznikSediste)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.txtDrzavaOznaka)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtObveznikNaziv)
        Me.GroupBox3.Controls.Add(Me.txtObveznikPibJmbg)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Location = New System.Drawing.Point(584, 128)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 304)
        Me.GroupBox3.TabIndex = 87
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Obveznik"
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(328, 216)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 16)
        Me.Label34.TabIndex = 88
        Me.Label34.Text = "Aktivna polisa"
        '
        'txtAktivnaPolisa
        '
        Me.txtAktivnaPolisa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtAktivnaPolisa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAktivnaPolisa.Location = New System.Drawing.Point(328, 232)
        Me.txtAktivnaPolisa.Name = "txtAktivnaPolisa"
        Me.txtAktivnaPolisa.Size = New System.Drawing.Size(80, 20)
        Me.txtAktivnaPolisa.TabIndex = 89
        Me.txtAktivnaPolisa.Text = "txtAktivnaPolisa"
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(280, 216)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 16)
        Me.Label35.TabIndex = 90
        Me.Label35.Text = "OO CR"
        '
        'txtOOCR
        '
        Me.txtOOCR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOOCR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOOCR.Location = New System.Drawing.Point(280, 232)
        Me.txtOOCR.Name = "txtOOCR"
        Me.txtOOCR.Size = New System.Drawing.Size(40, 20)
        Me.txtOOCR.TabIndex = 91
        Me.txtOOCR.Text = "TextBox1"
        '
        'ucOneResponce
        '
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtDatumVremeZahteva)
        Me.Controls.Add(Me.txtGreska)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtInternetOdziv)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtVremeOdgovora)
        Me.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "ucOneResponce"
        Me.Size = New System.Drawing.Size(845, 462)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblfEffortId As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtSrednjeIme As System.Windows.Forms.TextBox
    Friend WithEvents txtGreska As System.Windows.Forms.TextBox
    Friend WithEvents txtLBO As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtFilijala As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtBZK As System.Windows.Forms.TextBox
    Friend WithEvents txtPrezime As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtIme As System.Windows.Forms.TextBox
    Friend WithEvents lblSrednjeIme As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDatumVremeZahteva As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtVremeOdgovora As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtInternetOdziv As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtJMBG As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtIspostava As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtOO As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPOO As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTrajno As System.Windows.Forms.TextBox
    Friend WithEvents txtOverenaDo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtDatumOdjave As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtDatumPonistavanja As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtSrodstvo As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtBroj As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtUlica As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtOpstina As System.Windows.Forms.TextBox
    Friend WithEvents txtJMBGNosioca As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtLBONosioca As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtBZKNosioca As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtPrezimeNosioca As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtUpozorenje As System.Windows.Forms.TextBox
    Friend WithEvents txtDrzavaNaziv As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtDrzavaOznaka As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtObveznikPibJmbg As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtObveznikNaziv As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtObveznikSediste As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtAktivnaPolisa As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtOOCR As System.Windows.Forms.TextBox
    Friend WithEvents txtImeNosioca As System.Windows.Forms.TextBox
End Class
