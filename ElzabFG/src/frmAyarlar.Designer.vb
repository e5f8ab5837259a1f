<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAyarlar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAyarlar))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtGizSoft = New System.Windows.Forms.RadioButton()
        Me.btnYardım = New System.Windows.Forms.Button()
        Me.txtFirebird = New System.Windows.Forms.RadioButton()
        Me.txtXML = New System.Windows.Forms.RadioButton()
        Me.txtMSSQL = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.grpGizSoft = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtGizPassword = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtGizUsername = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtGizMemberId = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtGizArea = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtGizURL = New System.Windows.Forms.TextBox()
        Me.grpFirebird = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtFBPass = New System.Windows.Forms.TextBox()
        Me.txtFBUser = New System.Windows.Forms.TextBox()
        Me.txtFirebirdFile = New System.Windows.Forms.TextBox()
        Me.grpXML = New System.Windows.Forms.GroupBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtIPAdres = New System.Windows.Forms.TextBox()
        Me.grpEXCEL = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtExcelFile = New System.Windows.Forms.TextBox()
        Me.grpMSSQL = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnKaydet = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtGizLocationId = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpGizSoft.SuspendLayout()
        Me.grpFirebird.SuspendLayout()
        Me.grpXML.SuspendLayout()
        Me.grpEXCEL.SuspendLayout()
        Me.grpMSSQL.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtGizSoft)
        Me.GroupBox1.Controls.Add(Me.btnYardım)
        Me.GroupBox1.Controls.Add(Me.txtFirebird)
        Me.GroupBox1.Controls.Add(Me.txtXML)
        Me.GroupBox1.Controls.Add(Me.txtMSSQL)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(423, 69)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Veri Bağlantı Tipi"
        '
        'txtGizSoft
        '
        Me.txtGizSoft.AutoSize = True
        Me.txtGizSoft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtGizSoft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtGizSoft.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.txtGizSoft.Location = New System.Drawing.Point(268, 31)
        Me.txtGizSoft.Name = "txtGizSoft"
        Me.txtGizSoft.Size = New System.Drawing.Size(65, 17)
        Me.txtGizSoft.TabIndex = 6
        Me.txtGizSoft.Text = "GizSoft"
        Me.txtGizSoft.UseVisualStyleBackColor = True
        '
        'btnYardım
        '
        Me.btnYardım.BackColor = System.Drawing.Color.SteelBlue
        Me.btnYardım.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnYardım.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnYardım.ForeColor = System.Drawing.Color.White
        Me.btnYardım.Location = New System.Drawing.Point(343, 19)
        Me.btnYardım.Name = "btnYardım"
        Me.btnYardım.Size = New System.Drawing.Size(61, 38)
        Me.btnYardım.TabIndex = 5
        Me.btnYardım.Text = "֍" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yardım"
        Me.btnYardım.UseVisualStyleBackColor = False
        '
        'txtFirebird
        '
        Me.txtFirebird.AutoSize = True
        Me.txtFirebird.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtFirebird.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFirebird.ForeColor = System.Drawing.Color.Maroon
        Me.txtFirebird.Location = New System.Drawing.Point(202, 31)
        Me.txtFirebird.Name = "txtFirebird"
        Me.txtFirebird.Size = New System.Drawing.Size(66, 17)
        Me.txtFirebird.TabIndex = 4
        Me.txtFirebird.Text = "Firebird"
        Me.txtFirebird.UseVisualStyleBackColor = True
        '
        'txtXML
        '
        Me.txtXML.AutoSize = True
        Me.txtXML.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtXML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtXML.ForeColor = System.Drawing.Color.Navy
        Me.txtXML.Location = New System.Drawing.Point(95, 31)
        Me.txtXML.Name = "txtXML"
        Me.txtXML.Size = New System.Drawing.Size(101, 17)
        Me.txtXML.TabIndex = 3
        Me.txtXML.Text = "Falcon Servis"
        Me.txtXML.UseVisualStyleBackColor = True
        '
        'txtMSSQL
        '
        Me.txtMSSQL.AutoSize = True
        Me.txtMSSQL.Checked = True
        Me.txtMSSQL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtMSSQL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtMSSQL.ForeColor = System.Drawing.Color.Olive
        Me.txtMSSQL.Location = New System.Drawing.Point(23, 31)
        Me.txtMSSQL.Name = "txtMSSQL"
        Me.txtMSSQL.Size = New System.Drawing.Size(66, 17)
        Me.txtMSSQL.TabIndex = 0
        Me.txtMSSQL.TabStop = True
        Me.txtMSSQL.Text = "MSSQL"
        Me.txtMSSQL.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.grpGizSoft)
        Me.GroupBox2.Controls.Add(Me.grpFirebird)
        Me.GroupBox2.Controls.Add(Me.grpXML)
        Me.GroupBox2.Controls.Add(Me.grpEXCEL)
        Me.GroupBox2.Controls.Add(Me.grpMSSQL)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 87)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox2.Size = New System.Drawing.Size(423, 315)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Veri Bağlantı Bilgileri"
        '
        'grpGizSoft
        '
        Me.grpGizSoft.Controls.Add(Me.Label12)
        Me.grpGizSoft.Controls.Add(Me.txtGizLocationId)
        Me.grpGizSoft.Controls.Add(Me.Button10)
        Me.grpGizSoft.Controls.Add(Me.Label11)
        Me.grpGizSoft.Controls.Add(Me.txtGizPassword)
        Me.grpGizSoft.Controls.Add(Me.Label10)
        Me.grpGizSoft.Controls.Add(Me.txtGizUsername)
        Me.grpGizSoft.Controls.Add(Me.Label9)
        Me.grpGizSoft.Controls.Add(Me.txtGizMemberId)
        Me.grpGizSoft.Controls.Add(Me.Label7)
        Me.grpGizSoft.Controls.Add(Me.txtGizArea)
        Me.grpGizSoft.Controls.Add(Me.Label8)
        Me.grpGizSoft.Controls.Add(Me.txtGizURL)
        Me.grpGizSoft.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpGizSoft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpGizSoft.Location = New System.Drawing.Point(10, 324)
        Me.grpGizSoft.Name = "grpGizSoft"
        Me.grpGizSoft.Size = New System.Drawing.Size(403, 216)
        Me.grpGizSoft.TabIndex = 12
        Me.grpGizSoft.TabStop = False
        Me.grpGizSoft.Text = "GizSoft Ayarları"
        Me.grpGizSoft.Visible = False
        '
        'Button10
        '
        Me.Button10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.Color.Coral
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(107, 176)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(287, 28)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "Test Et"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Password :"
        '
        'txtGizPassword
        '
        Me.txtGizPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGizPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtGizPassword.Location = New System.Drawing.Point(107, 124)
        Me.txtGizPassword.Name = "txtGizPassword"
        Me.txtGizPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtGizPassword.Size = New System.Drawing.Size(287, 20)
        Me.txtGizPassword.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(19, 102)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Username :"
        '
        'txtGizUsername
        '
        Me.txtGizUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGizUsername.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtGizUsername.Location = New System.Drawing.Point(107, 98)
        Me.txtGizUsername.Name = "txtGizUsername"
        Me.txtGizUsername.Size = New System.Drawing.Size(287, 20)
        Me.txtGizUsername.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 13)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Member Id :"
        '
        'txtGizMemberId
        '
        Me.txtGizMemberId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGizMemberId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtGizMemberId.Location = New System.Drawing.Point(107, 72)
        Me.txtGizMemberId.Name = "txtGizMemberId"
        Me.txtGizMemberId.Size = New System.Drawing.Size(287, 20)
        Me.txtGizMemberId.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "API Area :"
        '
        'txtGizArea
        '
        Me.txtGizArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGizArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtGizArea.Location = New System.Drawing.Point(107, 46)
        Me.txtGizArea.Name = "txtGizArea"
        Me.txtGizArea.Size = New System.Drawing.Size(287, 20)
        Me.txtGizArea.TabIndex = 4
        Me.txtGizArea.Text = "GizB2C"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(19, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "API Url :"
        '
        'txtGizURL
        '
        Me.txtGizURL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGizURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtGizURL.Location = New System.Drawing.Point(107, 20)
        Me.txtGizURL.Name = "txtGizURL"
        Me.txtGizURL.Size = New System.Drawing.Size(287, 20)
        Me.txtGizURL.TabIndex = 2
        Me.txtGizURL.Text = "http://api.isteerp.com/Dynamic"
        '
        'grpFirebird
        '
        Me.grpFirebird.Controls.Add(Me.Button3)
        Me.grpFirebird.Controls.Add(Me.Button8)
        Me.grpFirebird.Controls.Add(Me.Button7)
        Me.grpFirebird.Controls.Add(Me.Button4)
        Me.grpFirebird.Controls.Add(Me.Label5)
        Me.grpFirebird.Controls.Add(Me.Label4)
        Me.grpFirebird.Controls.Add(Me.Label3)
        Me.grpFirebird.Controls.Add(Me.txtFBPass)
        Me.grpFirebird.Controls.Add(Me.txtFBUser)
        Me.grpFirebird.Controls.Add(Me.txtFirebirdFile)
        Me.grpFirebird.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpFirebird.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpFirebird.Location = New System.Drawing.Point(10, 207)
        Me.grpFirebird.Name = "grpFirebird"
        Me.grpFirebird.Size = New System.Drawing.Size(403, 117)
        Me.grpFirebird.TabIndex = 11
        Me.grpFirebird.TabStop = False
        Me.grpFirebird.Text = "Firebird"
        Me.grpFirebird.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Coral
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(107, 84)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(287, 25)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "BargoX View Oluştur"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.Color.Coral
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(107, 55)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(287, 25)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "Örnek SQL Sorguları"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(184, 117)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(81, 20)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(361, 29)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(33, 20)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "▪▪▪"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 191)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Şifre :"
        Me.Label5.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Kullanıcı Adı :"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Database :"
        '
        'txtFBPass
        '
        Me.txtFBPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFBPass.Location = New System.Drawing.Point(107, 189)
        Me.txtFBPass.Name = "txtFBPass"
        Me.txtFBPass.Size = New System.Drawing.Size(287, 20)
        Me.txtFBPass.TabIndex = 2
        Me.txtFBPass.Text = "masterkey"
        Me.txtFBPass.Visible = False
        '
        'txtFBUser
        '
        Me.txtFBUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFBUser.Location = New System.Drawing.Point(107, 185)
        Me.txtFBUser.Name = "txtFBUser"
        Me.txtFBUser.Size = New System.Drawing.Size(287, 20)
        Me.txtFBUser.TabIndex = 1
        Me.txtFBUser.Text = "sysdba"
        Me.txtFBUser.Visible = False
        '
        'txtFirebirdFile
        '
        Me.txtFirebirdFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirebirdFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFirebirdFile.Location = New System.Drawing.Point(107, 29)
        Me.txtFirebirdFile.Name = "txtFirebirdFile"
        Me.txtFirebirdFile.Size = New System.Drawing.Size(255, 20)
        Me.txtFirebirdFile.TabIndex = 0
        '
        'grpXML
        '
        Me.grpXML.Controls.Add(Me.txtPort)
        Me.grpXML.Controls.Add(Me.Label6)
        Me.grpXML.Controls.Add(Me.Label2)
        Me.grpXML.Controls.Add(Me.txtIPAdres)
        Me.grpXML.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpXML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpXML.Location = New System.Drawing.Point(10, 156)
        Me.grpXML.Name = "grpXML"
        Me.grpXML.Size = New System.Drawing.Size(403, 51)
        Me.grpXML.TabIndex = 10
        Me.grpXML.TabStop = False
        Me.grpXML.Text = "Falcon Servis"
        Me.grpXML.Visible = False
        '
        'txtPort
        '
        Me.txtPort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtPort.Location = New System.Drawing.Point(293, 22)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(101, 20)
        Me.txtPort.TabIndex = 5
        Me.txtPort.Text = "1150"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(255, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Port :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Sunucu IP :"
        '
        'txtIPAdres
        '
        Me.txtIPAdres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIPAdres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtIPAdres.Location = New System.Drawing.Point(107, 20)
        Me.txtIPAdres.Name = "txtIPAdres"
        Me.txtIPAdres.Size = New System.Drawing.Size(142, 20)
        Me.txtIPAdres.TabIndex = 2
        '
        'grpEXCEL
        '
        Me.grpEXCEL.Controls.Add(Me.Label1)
        Me.grpEXCEL.Controls.Add(Me.Button2)
        Me.grpEXCEL.Controls.Add(Me.txtExcelFile)
        Me.grpEXCEL.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpEXCEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpEXCEL.Location = New System.Drawing.Point(10, 105)
        Me.grpEXCEL.Name = "grpEXCEL"
        Me.grpEXCEL.Size = New System.Drawing.Size(403, 51)
        Me.grpEXCEL.TabIndex = 9
        Me.grpEXCEL.TabStop = False
        Me.grpEXCEL.Text = "Excel"
        Me.grpEXCEL.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Dosya Seçiniz :"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(361, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 20)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "▪▪▪"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'txtExcelFile
        '
        Me.txtExcelFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtExcelFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtExcelFile.Location = New System.Drawing.Point(107, 19)
        Me.txtExcelFile.Name = "txtExcelFile"
        Me.txtExcelFile.Size = New System.Drawing.Size(255, 20)
        Me.txtExcelFile.TabIndex = 0
        '
        'grpMSSQL
        '
        Me.grpMSSQL.Controls.Add(Me.Button9)
        Me.grpMSSQL.Controls.Add(Me.Button6)
        Me.grpMSSQL.Controls.Add(Me.Button1)
        Me.grpMSSQL.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpMSSQL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpMSSQL.Location = New System.Drawing.Point(10, 23)
        Me.grpMSSQL.Name = "grpMSSQL"
        Me.grpMSSQL.Size = New System.Drawing.Size(403, 82)
        Me.grpMSSQL.TabIndex = 8
        Me.grpMSSQL.TabStop = False
        Me.grpMSSQL.Text = "MSSQL"
        Me.grpMSSQL.Visible = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.Coral
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(10, 49)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(384, 23)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Vega View Oluştur"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.Color.Coral
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(206, 19)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(188, 24)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Örnek SQL Sorguları"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Coral
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(10, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(192, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Bağlantı Bilgilerini Düzenle"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnKaydet
        '
        Me.btnKaydet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKaydet.BackColor = System.Drawing.Color.Green
        Me.btnKaydet.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnKaydet.ForeColor = System.Drawing.Color.White
        Me.btnKaydet.Location = New System.Drawing.Point(339, 412)
        Me.btnKaydet.Name = "btnKaydet"
        Me.btnKaydet.Size = New System.Drawing.Size(96, 32)
        Me.btnKaydet.TabIndex = 0
        Me.btnKaydet.Text = "✔ Kaydet"
        Me.btnKaydet.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.Maroon
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(12, 412)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(96, 32)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "❌ İptal"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(19, 154)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Location Id :"
        '
        'txtGizLocationId
        '
        Me.txtGizLocationId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGizLocationId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtGizLocationId.Location = New System.Drawing.Point(107, 150)
        Me.txtGizLocationId.Name = "txtGizLocationId"
        Me.txtGizLocationId.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtGizLocationId.Size = New System.Drawing.Size(287, 20)
        Me.txtGizLocationId.TabIndex = 13
        '
        'frmAyarlar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(447, 456)
        Me.Controls.Add(Me.btnKaydet)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAyarlar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Veri Kaynak Ayarları"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.grpGizSoft.ResumeLayout(False)
        Me.grpGizSoft.PerformLayout()
        Me.grpFirebird.ResumeLayout(False)
        Me.grpFirebird.PerformLayout()
        Me.grpXML.ResumeLayout(False)
        Me.grpXML.PerformLayout()
        Me.grpEXCEL.ResumeLayout(False)
        Me.grpEXCEL.PerformLayout()
        Me.grpMSSQL.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtFirebird As RadioButton
    Friend WithEvents txtXML As RadioButton
    Friend WithEvents txtMSSQL As RadioButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents grpMSSQL As GroupBox
    Friend WithEvents grpFirebird As GroupBox
    Friend WithEvents grpXML As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtIPAdres As TextBox
    Friend WithEvents grpEXCEL As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents txtExcelFile As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtFBPass As TextBox
    Friend WithEvents txtFBUser As TextBox
    Friend WithEvents txtFirebirdFile As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents btnKaydet As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents btnYardım As Button
    Friend WithEvents txtPort As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents grpGizSoft As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtGizURL As TextBox
    Friend WithEvents txtGizSoft As RadioButton
    Friend WithEvents Label11 As Label
    Friend WithEvents txtGizPassword As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtGizUsername As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtGizMemberId As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtGizArea As TextBox
    Friend WithEvents Button10 As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents txtGizLocationId As TextBox
End Class
