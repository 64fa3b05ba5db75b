<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.monsHP = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.monsAC = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.monsSpd = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.monsPhys = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.monsFire = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.monsCold = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.monsElec = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.monsAcid = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.monsEner = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.monsMagi = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.monsExp = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.monsGold = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.monsGems = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.monsTrea = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.monsNumA = New System.Windows.Forms.TextBox
        Me.monsDmgS = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.monsHitB = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.MonsRang = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.monsDmgN = New System.Windows.Forms.TextBox
        Me.editMonster = New System.Windows.Forms.ComboBox
        Me.monsDmgT = New System.Windows.Forms.ComboBox
        Me.monsSpec = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.monsAttP = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'monsHP
        '
        Me.monsHP.BackColor = System.Drawing.Color.Black
        Me.monsHP.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsHP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsHP.Location = New System.Drawing.Point(128, 293)
        Me.monsHP.MaxLength = 5
        Me.monsHP.Name = "monsHP"
        Me.monsHP.Size = New System.Drawing.Size(71, 23)
        Me.monsHP.TabIndex = 0
        Me.monsHP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(18, 296)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "HP"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(18, 322)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "AC"
        '
        'monsAC
        '
        Me.monsAC.BackColor = System.Drawing.Color.Black
        Me.monsAC.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsAC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsAC.Location = New System.Drawing.Point(156, 319)
        Me.monsAC.MaxLength = 3
        Me.monsAC.Name = "monsAC"
        Me.monsAC.Size = New System.Drawing.Size(43, 23)
        Me.monsAC.TabIndex = 1
        Me.monsAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(18, 348)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Speed"
        '
        'monsSpd
        '
        Me.monsSpd.BackColor = System.Drawing.Color.Black
        Me.monsSpd.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsSpd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsSpd.Location = New System.Drawing.Point(156, 345)
        Me.monsSpd.MaxLength = 3
        Me.monsSpd.Name = "monsSpd"
        Me.monsSpd.Size = New System.Drawing.Size(43, 23)
        Me.monsSpd.TabIndex = 2
        Me.monsSpd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(18, 374)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Resist Physical"
        '
        'monsPhys
        '
        Me.monsPhys.BackColor = System.Drawing.Color.Black
        Me.monsPhys.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsPhys.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsPhys.Location = New System.Drawing.Point(156, 371)
        Me.monsPhys.MaxLength = 3
        Me.monsPhys.Name = "monsPhys"
        Me.monsPhys.Size = New System.Drawing.Size(43, 23)
        Me.monsPhys.TabIndex = 3
        Me.monsPhys.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(18, 400)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 17)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Resist Fire"
        '
        'monsFire
        '
        Me.monsFire.BackColor = System.Drawing.Color.Black
        Me.monsFire.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsFire.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsFire.Location = New System.Drawing.Point(156, 397)
        Me.monsFire.MaxLength = 3
        Me.monsFire.Name = "monsFire"
        Me.monsFire.Size = New System.Drawing.Size(43, 23)
        Me.monsFire.TabIndex = 4
        Me.monsFire.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(18, 426)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Resist Cold"
        '
        'monsCold
        '
        Me.monsCold.BackColor = System.Drawing.Color.Black
        Me.monsCold.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsCold.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsCold.Location = New System.Drawing.Point(156, 423)
        Me.monsCold.MaxLength = 3
        Me.monsCold.Name = "monsCold"
        Me.monsCold.Size = New System.Drawing.Size(43, 23)
        Me.monsCold.TabIndex = 5
        Me.monsCold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(18, 452)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 17)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Resist Electricity"
        '
        'monsElec
        '
        Me.monsElec.BackColor = System.Drawing.Color.Black
        Me.monsElec.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsElec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsElec.Location = New System.Drawing.Point(156, 449)
        Me.monsElec.MaxLength = 3
        Me.monsElec.Name = "monsElec"
        Me.monsElec.Size = New System.Drawing.Size(43, 23)
        Me.monsElec.TabIndex = 6
        Me.monsElec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(18, 479)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 17)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Resist Acid/Poison"
        '
        'monsAcid
        '
        Me.monsAcid.BackColor = System.Drawing.Color.Black
        Me.monsAcid.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsAcid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsAcid.Location = New System.Drawing.Point(156, 476)
        Me.monsAcid.MaxLength = 3
        Me.monsAcid.Name = "monsAcid"
        Me.monsAcid.Size = New System.Drawing.Size(43, 23)
        Me.monsAcid.TabIndex = 7
        Me.monsAcid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(18, 506)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 17)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Resist Energy"
        '
        'monsEner
        '
        Me.monsEner.BackColor = System.Drawing.Color.Black
        Me.monsEner.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsEner.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsEner.Location = New System.Drawing.Point(156, 503)
        Me.monsEner.MaxLength = 3
        Me.monsEner.Name = "monsEner"
        Me.monsEner.Size = New System.Drawing.Size(43, 23)
        Me.monsEner.TabIndex = 8
        Me.monsEner.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(18, 533)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 17)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Resist Magic"
        '
        'monsMagi
        '
        Me.monsMagi.BackColor = System.Drawing.Color.Black
        Me.monsMagi.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsMagi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsMagi.Location = New System.Drawing.Point(156, 530)
        Me.monsMagi.MaxLength = 3
        Me.monsMagi.Name = "monsMagi"
        Me.monsMagi.Size = New System.Drawing.Size(43, 23)
        Me.monsMagi.TabIndex = 9
        Me.monsMagi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(596, 455)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 17)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Experience"
        '
        'monsExp
        '
        Me.monsExp.BackColor = System.Drawing.Color.Black
        Me.monsExp.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsExp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsExp.Location = New System.Drawing.Point(677, 452)
        Me.monsExp.MaxLength = 9
        Me.monsExp.Name = "monsExp"
        Me.monsExp.Size = New System.Drawing.Size(100, 23)
        Me.monsExp.TabIndex = 18
        Me.monsExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(596, 481)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 17)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Gold"
        '
        'monsGold
        '
        Me.monsGold.BackColor = System.Drawing.Color.Black
        Me.monsGold.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsGold.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsGold.Location = New System.Drawing.Point(677, 478)
        Me.monsGold.MaxLength = 9
        Me.monsGold.Name = "monsGold"
        Me.monsGold.Size = New System.Drawing.Size(100, 23)
        Me.monsGold.TabIndex = 19
        Me.monsGold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(596, 507)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 17)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Gems"
        '
        'monsGems
        '
        Me.monsGems.BackColor = System.Drawing.Color.Black
        Me.monsGems.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsGems.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsGems.Location = New System.Drawing.Point(706, 504)
        Me.monsGems.MaxLength = 5
        Me.monsGems.Name = "monsGems"
        Me.monsGems.Size = New System.Drawing.Size(71, 23)
        Me.monsGems.TabIndex = 20
        Me.monsGems.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(596, 533)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 17)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Treasure Level"
        '
        'monsTrea
        '
        Me.monsTrea.BackColor = System.Drawing.Color.Black
        Me.monsTrea.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsTrea.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsTrea.Location = New System.Drawing.Point(734, 530)
        Me.monsTrea.MaxLength = 3
        Me.monsTrea.Name = "monsTrea"
        Me.monsTrea.Size = New System.Drawing.Size(43, 23)
        Me.monsTrea.TabIndex = 21
        Me.monsTrea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(503, 335)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(225, 17)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Attack:                        x                d"
        '
        'monsNumA
        '
        Me.monsNumA.BackColor = System.Drawing.Color.Black
        Me.monsNumA.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsNumA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsNumA.Location = New System.Drawing.Point(593, 332)
        Me.monsNumA.MaxLength = 3
        Me.monsNumA.Name = "monsNumA"
        Me.monsNumA.Size = New System.Drawing.Size(43, 23)
        Me.monsNumA.TabIndex = 12
        Me.monsNumA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'monsDmgS
        '
        Me.monsDmgS.BackColor = System.Drawing.Color.Black
        Me.monsDmgS.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsDmgS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsDmgS.Location = New System.Drawing.Point(734, 332)
        Me.monsDmgS.MaxLength = 3
        Me.monsDmgS.Name = "monsDmgS"
        Me.monsDmgS.Size = New System.Drawing.Size(43, 23)
        Me.monsDmgS.TabIndex = 14
        Me.monsDmgS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(503, 361)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 17)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Damage Type"
        '
        'monsHitB
        '
        Me.monsHitB.BackColor = System.Drawing.Color.Black
        Me.monsHitB.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsHitB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsHitB.Location = New System.Drawing.Point(734, 304)
        Me.monsHitB.MaxLength = 3
        Me.monsHitB.Name = "monsHitB"
        Me.monsHitB.Size = New System.Drawing.Size(43, 23)
        Me.monsHitB.TabIndex = 11
        Me.monsHitB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(503, 390)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 17)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Special Effect"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(503, 305)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(68, 17)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Is Ranged"
        '
        'MonsRang
        '
        Me.MonsRang.BackColor = System.Drawing.Color.Black
        Me.MonsRang.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonsRang.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.MonsRang.Location = New System.Drawing.Point(593, 304)
        Me.MonsRang.MaxLength = 3
        Me.MonsRang.Name = "MonsRang"
        Me.MonsRang.Size = New System.Drawing.Size(43, 23)
        Me.MonsRang.TabIndex = 10
        Me.MonsRang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(669, 305)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 17)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "To Hit"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(503, 419)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(109, 17)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "Preferred Enemy"
        '
        'monsDmgN
        '
        Me.monsDmgN.BackColor = System.Drawing.Color.Black
        Me.monsDmgN.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsDmgN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.monsDmgN.Location = New System.Drawing.Point(665, 332)
        Me.monsDmgN.MaxLength = 3
        Me.monsDmgN.Name = "monsDmgN"
        Me.monsDmgN.Size = New System.Drawing.Size(43, 23)
        Me.monsDmgN.TabIndex = 13
        Me.monsDmgN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'editMonster
        '
        Me.editMonster.BackColor = System.Drawing.Color.Black
        Me.editMonster.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.editMonster.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editMonster.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.editMonster.FormattingEnabled = True
        Me.editMonster.ItemHeight = 21
        Me.editMonster.Location = New System.Drawing.Point(14, 12)
        Me.editMonster.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.editMonster.Name = "editMonster"
        Me.editMonster.Size = New System.Drawing.Size(243, 29)
        Me.editMonster.TabIndex = 22
        '
        'monsDmgT
        '
        Me.monsDmgT.BackColor = System.Drawing.Color.Black
        Me.monsDmgT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.monsDmgT.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsDmgT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.monsDmgT.FormattingEnabled = True
        Me.monsDmgT.ItemHeight = 15
        Me.monsDmgT.Items.AddRange(New Object() {"00- Physical", "01- Magical", "02- Fire", "03- Electricity", "04- Cold", "05- Acid/Poison", "06- Energy"})
        Me.monsDmgT.Location = New System.Drawing.Point(623, 361)
        Me.monsDmgT.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.monsDmgT.Name = "monsDmgT"
        Me.monsDmgT.Size = New System.Drawing.Size(154, 23)
        Me.monsDmgT.TabIndex = 15
        '
        'monsSpec
        '
        Me.monsSpec.BackColor = System.Drawing.Color.Black
        Me.monsSpec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.monsSpec.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsSpec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.monsSpec.FormattingEnabled = True
        Me.monsSpec.ItemHeight = 15
        Me.monsSpec.Items.AddRange(New Object() {"00- Damage Only", "01- Poison", "02- Asleep", "03- Insane", "04- Disease", "05- Confusion", "06- Curse Character", "07- Break Armor", "08- Weak", "09- Drain SP", "0a- Paralyze", "0b- Age +5 yrs", "0c- Unconscious", "0d- Eradicate", "0e- Stone", "0f- Death", "10- Curse Backpack"})
        Me.monsSpec.Location = New System.Drawing.Point(623, 389)
        Me.monsSpec.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.monsSpec.Name = "monsSpec"
        Me.monsSpec.Size = New System.Drawing.Size(154, 23)
        Me.monsSpec.TabIndex = 16
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(657, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 41)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Save Data"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(706, 59)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 23)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "About"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'monsAttP
        '
        Me.monsAttP.BackColor = System.Drawing.Color.Black
        Me.monsAttP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.monsAttP.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsAttP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.monsAttP.FormattingEnabled = True
        Me.monsAttP.ItemHeight = 15
        Me.monsAttP.Items.AddRange(New Object() {"00- Attack All", "01- Attack 1 Random", "02- Attack Clerics first", "03- Attack Sorcerors first", "04- Attack Druids first", "05- Attack Paladins first", "06- Attack Dwarves first"})
        Me.monsAttP.Location = New System.Drawing.Point(623, 418)
        Me.monsAttP.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.monsAttP.Name = "monsAttP"
        Me.monsAttP.Size = New System.Drawing.Size(154, 23)
        Me.monsAttP.TabIndex = 17
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.monsAttP)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.monsSpec)
        Me.Controls.Add(Me.monsDmgT)
        Me.Controls.Add(Me.editMonster)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.monsDmgN)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.MonsRang)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.monsHitB)
        Me.Controls.Add(Me.monsDmgS)
        Me.Controls.Add(Me.monsNumA)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.monsTrea)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.monsGems)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.monsGold)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.monsExp)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.monsMagi)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.monsEner)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.monsAcid)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.monsElec)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.monsCold)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.monsFire)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.monsPhys)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.monsSpd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.monsAC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.monsHP)
        Me.Controls.Add(Me.Label15)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Might and Magic 3 Monster Editor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents monsHP As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents monsAC As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents monsSpd As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents monsPhys As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents monsFire As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents monsCold As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents monsElec As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents monsAcid As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents monsEner As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents monsMagi As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents monsExp As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents monsGold As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents monsGems As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents monsTrea As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents monsNumA As System.Windows.Forms.TextBox
    Friend WithEvents monsDmgS As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents monsHitB As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MonsRang As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents monsDmgN As System.Windows.Forms.TextBox
    Friend WithEvents editMonster As System.Windows.Forms.ComboBox
    Friend WithEvents monsDmgT As System.Windows.Forms.ComboBox
    Friend WithEvents monsSpec As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents monsAttP As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

End Class
