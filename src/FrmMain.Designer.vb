<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Me.components = New System.ComponentModel.Container()
        Me.label25 = New System.Windows.Forms.Label()
        Me.label27 = New System.Windows.Forms.Label()
        Me.tabCardInfo = New System.Windows.Forms.TabPage()
        Me.tableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCommune = New System.Windows.Forms.Label()
        Me.lblValiditeDebut = New System.Windows.Forms.Label()
        Me.lblNumCarte = New System.Windows.Forms.Label()
        Me.lblNumPuce = New System.Windows.Forms.Label()
        Me.label32 = New System.Windows.Forms.Label()
        Me.label33 = New System.Windows.Forms.Label()
        Me.label34 = New System.Windows.Forms.Label()
        Me.label35 = New System.Windows.Forms.Label()
        Me.label30 = New System.Windows.Forms.Label()
        Me.lblValiditeFin = New System.Windows.Forms.Label()
        Me.label26 = New System.Windows.Forms.Label()
        Me.lblPrenom = New System.Windows.Forms.Label()
        Me.lblNom = New System.Windows.Forms.Label()
        Me.lblTitre = New System.Windows.Forms.Label()
        Me.lblNRN = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.lblLNaiss = New System.Windows.Forms.Label()
        Me.lblDNaiss = New System.Windows.Forms.Label()
        Me.lblSexe = New System.Windows.Forms.Label()
        Me.lblNat = New System.Windows.Forms.Label()
        Me.lblPays = New System.Windows.Forms.Label()
        Me.lblLocalite = New System.Windows.Forms.Label()
        Me.lblCodeP = New System.Windows.Forms.Label()
        Me.lblAddr = New System.Windows.Forms.Label()
        Me.tableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.label24 = New System.Windows.Forms.Label()
        Me.tabAddr = New System.Windows.Forms.TabPage()
        Me.tabCerts = New System.Windows.Forms.TabPage()
        Me.tableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tabIdentity = New System.Windows.Forms.TabPage()
        Me.picImage = New System.Windows.Forms.PictureBox()
        Me.lblStat = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.pnlActions = New System.Windows.Forms.Panel()
        Me.tabContent = New System.Windows.Forms.TabControl()
        Me.EidCard1 = New EIDNative.EIDCard(Me.components)
        Me.tabCardInfo.SuspendLayout()
        Me.tableLayoutPanel3.SuspendLayout()
        Me.tableLayoutPanel2.SuspendLayout()
        Me.tabAddr.SuspendLayout()
        Me.tableLayoutPanel1.SuspendLayout()
        Me.tabIdentity.SuspendLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlActions.SuspendLayout()
        Me.tabContent.SuspendLayout()
        Me.SuspendLayout()
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label25.Location = New System.Drawing.Point(4, 43)
        Me.label25.Name = "label25"
        Me.label25.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label25.Size = New System.Drawing.Size(87, 29)
        Me.label25.TabIndex = 2
        Me.label25.Text = "Code postal :"
        Me.label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label27.Location = New System.Drawing.Point(4, 103)
        Me.label27.Name = "label27"
        Me.label27.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label27.Size = New System.Drawing.Size(87, 29)
        Me.label27.TabIndex = 6
        Me.label27.Text = "Pays :"
        Me.label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabCardInfo
        '
        Me.tabCardInfo.Controls.Add(Me.tableLayoutPanel3)
        Me.tabCardInfo.Location = New System.Drawing.Point(4, 28)
        Me.tabCardInfo.Name = "tabCardInfo"
        Me.tabCardInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCardInfo.Size = New System.Drawing.Size(522, 352)
        Me.tabCardInfo.TabIndex = 2
        Me.tabCardInfo.Text = "Info. Carte"
        Me.tabCardInfo.UseVisualStyleBackColor = True
        '
        'tableLayoutPanel3
        '
        Me.tableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableLayoutPanel3.AutoSize = True
        Me.tableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tableLayoutPanel3.ColumnCount = 4
        Me.tableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tableLayoutPanel3.Controls.Add(Me.lblCommune, 1, 3)
        Me.tableLayoutPanel3.Controls.Add(Me.lblValiditeDebut, 1, 2)
        Me.tableLayoutPanel3.Controls.Add(Me.lblNumCarte, 1, 1)
        Me.tableLayoutPanel3.Controls.Add(Me.lblNumPuce, 1, 0)
        Me.tableLayoutPanel3.Controls.Add(Me.label32, 0, 0)
        Me.tableLayoutPanel3.Controls.Add(Me.label33, 0, 1)
        Me.tableLayoutPanel3.Controls.Add(Me.label34, 0, 2)
        Me.tableLayoutPanel3.Controls.Add(Me.label35, 0, 3)
        Me.tableLayoutPanel3.Controls.Add(Me.label30, 2, 2)
        Me.tableLayoutPanel3.Controls.Add(Me.lblValiditeFin, 3, 2)
        Me.tableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.tableLayoutPanel3.Name = "tableLayoutPanel3"
        Me.tableLayoutPanel3.Padding = New System.Windows.Forms.Padding(0, 12, 0, 0)
        Me.tableLayoutPanel3.RowCount = 4
        Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tableLayoutPanel3.Size = New System.Drawing.Size(516, 133)
        Me.tableLayoutPanel3.TabIndex = 0
        '
        'lblCommune
        '
        Me.lblCommune.AutoSize = True
        Me.tableLayoutPanel3.SetColumnSpan(Me.lblCommune, 3)
        Me.lblCommune.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCommune.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommune.Location = New System.Drawing.Point(131, 103)
        Me.lblCommune.Name = "lblCommune"
        Me.lblCommune.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCommune.Size = New System.Drawing.Size(381, 29)
        Me.lblCommune.TabIndex = 9
        Me.lblCommune.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValiditeDebut
        '
        Me.lblValiditeDebut.AutoSize = True
        Me.lblValiditeDebut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValiditeDebut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValiditeDebut.Location = New System.Drawing.Point(131, 73)
        Me.lblValiditeDebut.Name = "lblValiditeDebut"
        Me.lblValiditeDebut.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValiditeDebut.Size = New System.Drawing.Size(166, 29)
        Me.lblValiditeDebut.TabIndex = 5
        Me.lblValiditeDebut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNumCarte
        '
        Me.lblNumCarte.AutoSize = True
        Me.tableLayoutPanel3.SetColumnSpan(Me.lblNumCarte, 3)
        Me.lblNumCarte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNumCarte.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumCarte.Location = New System.Drawing.Point(131, 43)
        Me.lblNumCarte.Name = "lblNumCarte"
        Me.lblNumCarte.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNumCarte.Size = New System.Drawing.Size(381, 29)
        Me.lblNumCarte.TabIndex = 3
        Me.lblNumCarte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNumPuce
        '
        Me.lblNumPuce.AutoSize = True
        Me.tableLayoutPanel3.SetColumnSpan(Me.lblNumPuce, 3)
        Me.lblNumPuce.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNumPuce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumPuce.Location = New System.Drawing.Point(131, 13)
        Me.lblNumPuce.Name = "lblNumPuce"
        Me.lblNumPuce.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNumPuce.Size = New System.Drawing.Size(381, 29)
        Me.lblNumPuce.TabIndex = 1
        Me.lblNumPuce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label32
        '
        Me.label32.AutoSize = True
        Me.label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label32.Location = New System.Drawing.Point(4, 13)
        Me.label32.Name = "label32"
        Me.label32.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label32.Size = New System.Drawing.Size(120, 29)
        Me.label32.TabIndex = 0
        Me.label32.Text = "N° de puce :"
        Me.label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label33
        '
        Me.label33.AutoSize = True
        Me.label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label33.Location = New System.Drawing.Point(4, 43)
        Me.label33.Name = "label33"
        Me.label33.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label33.Size = New System.Drawing.Size(120, 29)
        Me.label33.TabIndex = 2
        Me.label33.Text = "N° de carte :"
        Me.label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label34
        '
        Me.label34.AutoSize = True
        Me.label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label34.Location = New System.Drawing.Point(4, 73)
        Me.label34.Name = "label34"
        Me.label34.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label34.Size = New System.Drawing.Size(120, 29)
        Me.label34.TabIndex = 4
        Me.label34.Text = "Valide du :"
        Me.label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label35
        '
        Me.label35.AutoSize = True
        Me.label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label35.Location = New System.Drawing.Point(4, 103)
        Me.label35.Name = "label35"
        Me.label35.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label35.Size = New System.Drawing.Size(120, 29)
        Me.label35.TabIndex = 8
        Me.label35.Text = "Commune d'émission :"
        Me.label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label30.Location = New System.Drawing.Point(304, 73)
        Me.label30.Name = "label30"
        Me.label30.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label30.Size = New System.Drawing.Size(35, 29)
        Me.label30.TabIndex = 6
        Me.label30.Text = "Au :"
        Me.label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValiditeFin
        '
        Me.lblValiditeFin.AutoSize = True
        Me.lblValiditeFin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValiditeFin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValiditeFin.Location = New System.Drawing.Point(346, 73)
        Me.lblValiditeFin.Name = "lblValiditeFin"
        Me.lblValiditeFin.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValiditeFin.Size = New System.Drawing.Size(166, 29)
        Me.lblValiditeFin.TabIndex = 7
        Me.lblValiditeFin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label26.Location = New System.Drawing.Point(4, 73)
        Me.label26.Name = "label26"
        Me.label26.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label26.Size = New System.Drawing.Size(87, 29)
        Me.label26.TabIndex = 4
        Me.label26.Text = "Localité :"
        Me.label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrenom
        '
        Me.lblPrenom.AutoSize = True
        Me.lblPrenom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPrenom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrenom.Location = New System.Drawing.Point(130, 103)
        Me.lblPrenom.Name = "lblPrenom"
        Me.lblPrenom.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPrenom.Size = New System.Drawing.Size(382, 29)
        Me.lblPrenom.TabIndex = 7
        Me.lblPrenom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNom
        '
        Me.lblNom.AutoSize = True
        Me.lblNom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNom.Location = New System.Drawing.Point(130, 73)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNom.Size = New System.Drawing.Size(382, 29)
        Me.lblNom.TabIndex = 5
        Me.lblNom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitre
        '
        Me.lblTitre.AutoSize = True
        Me.lblTitre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitre.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.Location = New System.Drawing.Point(130, 43)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitre.Size = New System.Drawing.Size(382, 29)
        Me.lblTitre.TabIndex = 3
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNRN
        '
        Me.lblNRN.AutoSize = True
        Me.lblNRN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNRN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNRN.Location = New System.Drawing.Point(130, 13)
        Me.lblNRN.Name = "lblNRN"
        Me.lblNRN.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNRN.Size = New System.Drawing.Size(382, 29)
        Me.lblNRN.TabIndex = 1
        Me.lblNRN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label8.Location = New System.Drawing.Point(4, 223)
        Me.label8.Name = "label8"
        Me.label8.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label8.Size = New System.Drawing.Size(119, 29)
        Me.label8.TabIndex = 14
        Me.label8.Text = "Nationalité :"
        Me.label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label7.Location = New System.Drawing.Point(4, 193)
        Me.label7.Name = "label7"
        Me.label7.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label7.Size = New System.Drawing.Size(119, 29)
        Me.label7.TabIndex = 12
        Me.label7.Text = "Sexe :"
        Me.label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label6.Location = New System.Drawing.Point(4, 163)
        Me.label6.Name = "label6"
        Me.label6.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Size = New System.Drawing.Size(119, 29)
        Me.label6.TabIndex = 10
        Me.label6.Text = "Date de naissance :"
        Me.label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label1.Location = New System.Drawing.Point(4, 13)
        Me.label1.Name = "label1"
        Me.label1.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Size = New System.Drawing.Size(119, 29)
        Me.label1.TabIndex = 0
        Me.label1.Text = "N° Registre National :"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label2.Location = New System.Drawing.Point(4, 43)
        Me.label2.Name = "label2"
        Me.label2.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Size = New System.Drawing.Size(119, 29)
        Me.label2.TabIndex = 2
        Me.label2.Text = "Titre :"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label3.Location = New System.Drawing.Point(4, 73)
        Me.label3.Name = "label3"
        Me.label3.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label3.Size = New System.Drawing.Size(119, 29)
        Me.label3.TabIndex = 4
        Me.label3.Text = "Nom :"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label4.Location = New System.Drawing.Point(4, 103)
        Me.label4.Name = "label4"
        Me.label4.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label4.Size = New System.Drawing.Size(119, 29)
        Me.label4.TabIndex = 6
        Me.label4.Text = "Prénom :"
        Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label5.Location = New System.Drawing.Point(4, 133)
        Me.label5.Name = "label5"
        Me.label5.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label5.Size = New System.Drawing.Size(119, 29)
        Me.label5.TabIndex = 8
        Me.label5.Text = "Lieu de naissance :"
        Me.label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLNaiss
        '
        Me.lblLNaiss.AutoSize = True
        Me.lblLNaiss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLNaiss.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLNaiss.Location = New System.Drawing.Point(130, 133)
        Me.lblLNaiss.Name = "lblLNaiss"
        Me.lblLNaiss.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLNaiss.Size = New System.Drawing.Size(382, 29)
        Me.lblLNaiss.TabIndex = 9
        Me.lblLNaiss.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDNaiss
        '
        Me.lblDNaiss.AutoSize = True
        Me.lblDNaiss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDNaiss.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDNaiss.Location = New System.Drawing.Point(130, 163)
        Me.lblDNaiss.Name = "lblDNaiss"
        Me.lblDNaiss.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDNaiss.Size = New System.Drawing.Size(382, 29)
        Me.lblDNaiss.TabIndex = 11
        Me.lblDNaiss.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSexe
        '
        Me.lblSexe.AutoSize = True
        Me.lblSexe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSexe.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexe.Location = New System.Drawing.Point(130, 193)
        Me.lblSexe.Name = "lblSexe"
        Me.lblSexe.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSexe.Size = New System.Drawing.Size(382, 29)
        Me.lblSexe.TabIndex = 13
        Me.lblSexe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNat
        '
        Me.lblNat.AutoSize = True
        Me.lblNat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNat.Location = New System.Drawing.Point(130, 223)
        Me.lblNat.Name = "lblNat"
        Me.lblNat.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNat.Size = New System.Drawing.Size(382, 29)
        Me.lblNat.TabIndex = 15
        Me.lblNat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPays
        '
        Me.lblPays.AutoSize = True
        Me.lblPays.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPays.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPays.Location = New System.Drawing.Point(98, 103)
        Me.lblPays.Name = "lblPays"
        Me.lblPays.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPays.Size = New System.Drawing.Size(414, 29)
        Me.lblPays.TabIndex = 7
        Me.lblPays.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLocalite
        '
        Me.lblLocalite.AutoSize = True
        Me.lblLocalite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLocalite.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalite.Location = New System.Drawing.Point(98, 73)
        Me.lblLocalite.Name = "lblLocalite"
        Me.lblLocalite.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLocalite.Size = New System.Drawing.Size(414, 29)
        Me.lblLocalite.TabIndex = 5
        Me.lblLocalite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCodeP
        '
        Me.lblCodeP.AutoSize = True
        Me.lblCodeP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodeP.Location = New System.Drawing.Point(98, 43)
        Me.lblCodeP.Name = "lblCodeP"
        Me.lblCodeP.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCodeP.Size = New System.Drawing.Size(414, 29)
        Me.lblCodeP.TabIndex = 3
        Me.lblCodeP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAddr
        '
        Me.lblAddr.AutoSize = True
        Me.lblAddr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAddr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddr.Location = New System.Drawing.Point(98, 13)
        Me.lblAddr.Name = "lblAddr"
        Me.lblAddr.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAddr.Size = New System.Drawing.Size(414, 29)
        Me.lblAddr.TabIndex = 1
        Me.lblAddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tableLayoutPanel2
        '
        Me.tableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableLayoutPanel2.AutoSize = True
        Me.tableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tableLayoutPanel2.ColumnCount = 2
        Me.tableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tableLayoutPanel2.Controls.Add(Me.lblPays, 1, 3)
        Me.tableLayoutPanel2.Controls.Add(Me.lblLocalite, 1, 2)
        Me.tableLayoutPanel2.Controls.Add(Me.lblCodeP, 1, 1)
        Me.tableLayoutPanel2.Controls.Add(Me.lblAddr, 1, 0)
        Me.tableLayoutPanel2.Controls.Add(Me.label24, 0, 0)
        Me.tableLayoutPanel2.Controls.Add(Me.label25, 0, 1)
        Me.tableLayoutPanel2.Controls.Add(Me.label26, 0, 2)
        Me.tableLayoutPanel2.Controls.Add(Me.label27, 0, 3)
        Me.tableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.tableLayoutPanel2.Name = "tableLayoutPanel2"
        Me.tableLayoutPanel2.Padding = New System.Windows.Forms.Padding(0, 12, 0, 0)
        Me.tableLayoutPanel2.RowCount = 4
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tableLayoutPanel2.Size = New System.Drawing.Size(516, 133)
        Me.tableLayoutPanel2.TabIndex = 0
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label24.Location = New System.Drawing.Point(4, 13)
        Me.label24.Name = "label24"
        Me.label24.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label24.Size = New System.Drawing.Size(87, 29)
        Me.label24.TabIndex = 0
        Me.label24.Text = "Rue, N°, Ete. :"
        Me.label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabAddr
        '
        Me.tabAddr.Controls.Add(Me.tableLayoutPanel2)
        Me.tabAddr.Location = New System.Drawing.Point(4, 28)
        Me.tabAddr.Name = "tabAddr"
        Me.tabAddr.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAddr.Size = New System.Drawing.Size(522, 352)
        Me.tabAddr.TabIndex = 1
        Me.tabAddr.Text = "Adresse"
        Me.tabAddr.UseVisualStyleBackColor = True
        '
        'tabCerts
        '
        Me.tabCerts.Location = New System.Drawing.Point(4, 28)
        Me.tabCerts.Name = "tabCerts"
        Me.tabCerts.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCerts.Size = New System.Drawing.Size(522, 352)
        Me.tabCerts.TabIndex = 3
        Me.tabCerts.Text = "Certificats"
        Me.tabCerts.UseVisualStyleBackColor = True
        '
        'tableLayoutPanel1
        '
        Me.tableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableLayoutPanel1.AutoSize = True
        Me.tableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tableLayoutPanel1.ColumnCount = 2
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tableLayoutPanel1.Controls.Add(Me.lblPrenom, 1, 3)
        Me.tableLayoutPanel1.Controls.Add(Me.lblNom, 1, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.lblTitre, 1, 1)
        Me.tableLayoutPanel1.Controls.Add(Me.lblNRN, 1, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label8, 0, 7)
        Me.tableLayoutPanel1.Controls.Add(Me.label7, 0, 6)
        Me.tableLayoutPanel1.Controls.Add(Me.label6, 0, 5)
        Me.tableLayoutPanel1.Controls.Add(Me.label1, 0, 0)
        Me.tableLayoutPanel1.Controls.Add(Me.label2, 0, 1)
        Me.tableLayoutPanel1.Controls.Add(Me.label3, 0, 2)
        Me.tableLayoutPanel1.Controls.Add(Me.label4, 0, 3)
        Me.tableLayoutPanel1.Controls.Add(Me.label5, 0, 4)
        Me.tableLayoutPanel1.Controls.Add(Me.lblLNaiss, 1, 4)
        Me.tableLayoutPanel1.Controls.Add(Me.lblDNaiss, 1, 5)
        Me.tableLayoutPanel1.Controls.Add(Me.lblSexe, 1, 6)
        Me.tableLayoutPanel1.Controls.Add(Me.lblNat, 1, 7)
        Me.tableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.tableLayoutPanel1.Name = "tableLayoutPanel1"
        Me.tableLayoutPanel1.Padding = New System.Windows.Forms.Padding(0, 12, 0, 0)
        Me.tableLayoutPanel1.RowCount = 8
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tableLayoutPanel1.Size = New System.Drawing.Size(516, 253)
        Me.tableLayoutPanel1.TabIndex = 0
        '
        'tabIdentity
        '
        Me.tabIdentity.Controls.Add(Me.tableLayoutPanel1)
        Me.tabIdentity.Location = New System.Drawing.Point(4, 28)
        Me.tabIdentity.Name = "tabIdentity"
        Me.tabIdentity.Padding = New System.Windows.Forms.Padding(3)
        Me.tabIdentity.Size = New System.Drawing.Size(522, 352)
        Me.tabIdentity.TabIndex = 0
        Me.tabIdentity.Text = "Identité"
        Me.tabIdentity.UseVisualStyleBackColor = True
        '
        'picImage
        '
        Me.picImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picImage.Location = New System.Drawing.Point(12, 6)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(145, 187)
        Me.picImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picImage.TabIndex = 4
        Me.picImage.TabStop = False
        '
        'lblStat
        '
        Me.lblStat.AutoSize = True
        Me.lblStat.Location = New System.Drawing.Point(10, 13)
        Me.lblStat.Name = "lblStat"
        Me.lblStat.Size = New System.Drawing.Size(117, 13)
        Me.lblStat.TabIndex = 2
        Me.lblStat.Text = "Aucune carte detectée"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCancel.Location = New System.Drawing.Point(621, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Annuler"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOK.Location = New System.Drawing.Point(540, 8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "Export"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'pnlActions
        '
        Me.pnlActions.BackColor = System.Drawing.SystemColors.Control
        Me.pnlActions.Controls.Add(Me.lblStat)
        Me.pnlActions.Controls.Add(Me.btnCancel)
        Me.pnlActions.Controls.Add(Me.btnOK)
        Me.pnlActions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlActions.Location = New System.Drawing.Point(0, 402)
        Me.pnlActions.Name = "pnlActions"
        Me.pnlActions.Size = New System.Drawing.Size(704, 39)
        Me.pnlActions.TabIndex = 3
        '
        'tabContent
        '
        Me.tabContent.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabContent.Controls.Add(Me.tabIdentity)
        Me.tabContent.Controls.Add(Me.tabAddr)
        Me.tabContent.Controls.Add(Me.tabCardInfo)
        Me.tabContent.Controls.Add(Me.tabCerts)
        Me.tabContent.Location = New System.Drawing.Point(166, 6)
        Me.tabContent.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.tabContent.Name = "tabContent"
        Me.tabContent.Padding = New System.Drawing.Point(8, 6)
        Me.tabContent.SelectedIndex = 0
        Me.tabContent.Size = New System.Drawing.Size(530, 384)
        Me.tabContent.TabIndex = 2
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(704, 441)
        Me.Controls.Add(Me.picImage)
        Me.Controls.Add(Me.pnlActions)
        Me.Controls.Add(Me.tabContent)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Belgian EID Card Reader"
        Me.tabCardInfo.ResumeLayout(False)
        Me.tabCardInfo.PerformLayout()
        Me.tableLayoutPanel3.ResumeLayout(False)
        Me.tableLayoutPanel3.PerformLayout()
        Me.tableLayoutPanel2.ResumeLayout(False)
        Me.tableLayoutPanel2.PerformLayout()
        Me.tabAddr.ResumeLayout(False)
        Me.tabAddr.PerformLayout()
        Me.tableLayoutPanel1.ResumeLayout(False)
        Me.tableLayoutPanel1.PerformLayout()
        Me.tabIdentity.ResumeLayout(False)
        Me.tabIdentity.PerformLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlActions.ResumeLayout(False)
        Me.pnlActions.PerformLayout()
        Me.tabContent.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents label25 As System.Windows.Forms.Label
    Private WithEvents label27 As System.Windows.Forms.Label
    Private WithEvents tabCardInfo As System.Windows.Forms.TabPage
    Private WithEvents tableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents lblCommune As System.Windows.Forms.Label
    Private WithEvents lblValiditeDebut As System.Windows.Forms.Label
    Private WithEvents lblNumCarte As System.Windows.Forms.Label
    Private WithEvents lblNumPuce As System.Windows.Forms.Label
    Private WithEvents label32 As System.Windows.Forms.Label
    Private WithEvents label33 As System.Windows.Forms.Label
    Private WithEvents label34 As System.Windows.Forms.Label
    Private WithEvents label35 As System.Windows.Forms.Label
    Private WithEvents label30 As System.Windows.Forms.Label
    Private WithEvents lblValiditeFin As System.Windows.Forms.Label
    Private WithEvents label26 As System.Windows.Forms.Label
    Private WithEvents lblPrenom As System.Windows.Forms.Label
    Private WithEvents lblNom As System.Windows.Forms.Label
    Private WithEvents lblTitre As System.Windows.Forms.Label
    Private WithEvents lblNRN As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents lblLNaiss As System.Windows.Forms.Label
    Private WithEvents lblDNaiss As System.Windows.Forms.Label
    Private WithEvents lblSexe As System.Windows.Forms.Label
    Private WithEvents lblNat As System.Windows.Forms.Label
    Private WithEvents lblPays As System.Windows.Forms.Label
    Private WithEvents lblLocalite As System.Windows.Forms.Label
    Private WithEvents lblCodeP As System.Windows.Forms.Label
    Private WithEvents lblAddr As System.Windows.Forms.Label
    Private WithEvents tableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents label24 As System.Windows.Forms.Label
    Private WithEvents tabAddr As System.Windows.Forms.TabPage
    Private WithEvents tabCerts As System.Windows.Forms.TabPage
    Private WithEvents tableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents tabIdentity As System.Windows.Forms.TabPage
    Private WithEvents picImage As System.Windows.Forms.PictureBox
    Private WithEvents lblStat As System.Windows.Forms.Label
    Private WithEvents btnCancel As System.Windows.Forms.Button
    Private WithEvents btnOK As System.Windows.Forms.Button
    Private WithEvents pnlActions As System.Windows.Forms.Panel
    Private WithEvents tabContent As System.Windows.Forms.TabControl
    Friend WithEvents EidCard1 As EIDNative.EIDCard

End Class
