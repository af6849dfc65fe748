<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Phonebook
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Phonebook))
        Me.Phonelist = New System.Windows.Forms.ListBox
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.TBSearch = New System.Windows.Forms.TextBox
        Me.lblfn = New System.Windows.Forms.Label
        Me.txtCellPhone = New System.Windows.Forms.TextBox
        Me.lblln = New System.Windows.Forms.Label
        Me.lblnum = New System.Windows.Forms.Label
        Me.BorderPanel = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PBSetting = New System.Windows.Forms.PictureBox
        Me.PBClose = New System.Windows.Forms.PictureBox
        Me.PBHelp = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.PBRemove = New System.Windows.Forms.PictureBox
        Me.PBEdit = New System.Windows.Forms.PictureBox
        Me.PBAddContact = New System.Windows.Forms.PictureBox
        Me.SettingPanel = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PBOK = New System.Windows.Forms.PictureBox
        Me.PBkeys = New System.Windows.Forms.PictureBox
        Me.PBthemes = New System.Windows.Forms.PictureBox
        Me.ThemesP = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.KeysP = New System.Windows.Forms.Panel
        Me.txtSaveAddress = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.CBShowintaskbar = New System.Windows.Forms.CheckBox
        Me.CBAlwayontop = New System.Windows.Forms.CheckBox
        Me.PBSave = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PBEditdone = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.BorderPanel.SuspendLayout()
        CType(Me.PBSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PBRemove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAddContact, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SettingPanel.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBkeys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBthemes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ThemesP.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KeysP.SuspendLayout()
        CType(Me.PBSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEditdone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Phonelist
        '
        Me.Phonelist.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Phonelist.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phonelist.FormattingEnabled = True
        Me.Phonelist.Location = New System.Drawing.Point(8, 35)
        Me.Phonelist.Name = "Phonelist"
        Me.Phonelist.Size = New System.Drawing.Size(180, 238)
        Me.Phonelist.Sorted = True
        Me.Phonelist.TabIndex = 0
        '
        'txtFirstName
        '
        Me.txtFirstName.BackColor = System.Drawing.Color.White
        Me.txtFirstName.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFirstName.Location = New System.Drawing.Point(34, 141)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(205, 22)
        Me.txtFirstName.TabIndex = 0
        '
        'txtLastName
        '
        Me.txtLastName.BackColor = System.Drawing.Color.White
        Me.txtLastName.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtLastName.Location = New System.Drawing.Point(34, 189)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(205, 22)
        Me.txtLastName.TabIndex = 1
        '
        'TBSearch
        '
        Me.TBSearch.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSearch.ForeColor = System.Drawing.Color.DarkGray
        Me.TBSearch.Location = New System.Drawing.Point(8, 7)
        Me.TBSearch.Name = "TBSearch"
        Me.TBSearch.Size = New System.Drawing.Size(179, 22)
        Me.TBSearch.TabIndex = 1
        Me.TBSearch.Text = "Search..."
        '
        'lblfn
        '
        Me.lblfn.AutoSize = True
        Me.lblfn.BackColor = System.Drawing.Color.Transparent
        Me.lblfn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblfn.Enabled = False
        Me.lblfn.Font = New System.Drawing.Font("Nina", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblfn.Location = New System.Drawing.Point(27, 120)
        Me.lblfn.Name = "lblfn"
        Me.lblfn.Size = New System.Drawing.Size(85, 20)
        Me.lblfn.TabIndex = 6
        Me.lblfn.Text = "First Name"
        '
        'txtCellPhone
        '
        Me.txtCellPhone.BackColor = System.Drawing.Color.White
        Me.txtCellPhone.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCellPhone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCellPhone.Location = New System.Drawing.Point(34, 237)
        Me.txtCellPhone.Name = "txtCellPhone"
        Me.txtCellPhone.Size = New System.Drawing.Size(205, 22)
        Me.txtCellPhone.TabIndex = 2
        '
        'lblln
        '
        Me.lblln.AutoSize = True
        Me.lblln.BackColor = System.Drawing.Color.Transparent
        Me.lblln.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblln.Enabled = False
        Me.lblln.Font = New System.Drawing.Font("Nina", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblln.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblln.Location = New System.Drawing.Point(27, 168)
        Me.lblln.Name = "lblln"
        Me.lblln.Size = New System.Drawing.Size(81, 20)
        Me.lblln.TabIndex = 10
        Me.lblln.Text = "Last Name"
        '
        'lblnum
        '
        Me.lblnum.AutoSize = True
        Me.lblnum.BackColor = System.Drawing.Color.Transparent
        Me.lblnum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblnum.Enabled = False
        Me.lblnum.Font = New System.Drawing.Font("Nina", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblnum.Location = New System.Drawing.Point(27, 216)
        Me.lblnum.Name = "lblnum"
        Me.lblnum.Size = New System.Drawing.Size(63, 20)
        Me.lblnum.TabIndex = 11
        Me.lblnum.Text = "Number"
        '
        'BorderPanel
        '
        Me.BorderPanel.BackColor = System.Drawing.Color.Transparent
        Me.BorderPanel.BackgroundImage = CType(resources.GetObject("BorderPanel.BackgroundImage"), System.Drawing.Image)
        Me.BorderPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPanel.Controls.Add(Me.Label11)
        Me.BorderPanel.Controls.Add(Me.Label4)
        Me.BorderPanel.Controls.Add(Me.PBSetting)
        Me.BorderPanel.Controls.Add(Me.PBClose)
        Me.BorderPanel.Controls.Add(Me.PBHelp)
        Me.BorderPanel.Location = New System.Drawing.Point(1, 1)
        Me.BorderPanel.Name = "BorderPanel"
        Me.BorderPanel.Size = New System.Drawing.Size(498, 34)
        Me.BorderPanel.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Enabled = False
        Me.Label11.Font = New System.Drawing.Font("Pericles", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(166, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(191, 15)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Developed By Sample Author ©"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Enabled = False
        Me.Label4.Font = New System.Drawing.Font("Pericles", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(148, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(228, 21)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Crystal Phonebook v1.0"
        '
        'PBSetting
        '
        Me.PBSetting.Image = CType(resources.GetObject("PBSetting.Image"), System.Drawing.Image)
        Me.PBSetting.Location = New System.Drawing.Point(39, 2)
        Me.PBSetting.Name = "PBSetting"
        Me.PBSetting.Size = New System.Drawing.Size(30, 30)
        Me.PBSetting.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBSetting.TabIndex = 15
        Me.PBSetting.TabStop = False
        '
        'PBClose
        '
        Me.PBClose.Image = CType(resources.GetObject("PBClose.Image"), System.Drawing.Image)
        Me.PBClose.Location = New System.Drawing.Point(464, 2)
        Me.PBClose.Name = "PBClose"
        Me.PBClose.Size = New System.Drawing.Size(30, 30)
        Me.PBClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBClose.TabIndex = 14
        Me.PBClose.TabStop = False
        '
        'PBHelp
        '
        Me.PBHelp.Image = CType(resources.GetObject("PBHelp.Image"), System.Drawing.Image)
        Me.PBHelp.Location = New System.Drawing.Point(3, 2)
        Me.PBHelp.Name = "PBHelp"
        Me.PBHelp.Size = New System.Drawing.Size(30, 30)
        Me.PBHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBHelp.TabIndex = 13
        Me.PBHelp.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Location = New System.Drawing.Point(1, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(5, 364)
        Me.Panel2.TabIndex = 14
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Location = New System.Drawing.Point(494, 34)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(5, 364)
        Me.Panel3.TabIndex = 15
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Location = New System.Drawing.Point(6, 388)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(490, 10)
        Me.Panel4.TabIndex = 15
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.PBRemove)
        Me.Panel5.Controls.Add(Me.PBEdit)
        Me.Panel5.Controls.Add(Me.TBSearch)
        Me.Panel5.Controls.Add(Me.Phonelist)
        Me.Panel5.Location = New System.Drawing.Point(280, 52)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(200, 319)
        Me.Panel5.TabIndex = 5
        '
        'PBRemove
        '
        Me.PBRemove.Enabled = False
        Me.PBRemove.Image = My.Resources.Resources.remove
        Me.PBRemove.Location = New System.Drawing.Point(101, 279)
        Me.PBRemove.Name = "PBRemove"
        Me.PBRemove.Size = New System.Drawing.Size(95, 25)
        Me.PBRemove.TabIndex = 17
        Me.PBRemove.TabStop = False
        '
        'PBEdit
        '
        Me.PBEdit.Enabled = False
        Me.PBEdit.Image = My.Resources.Resources.Edit
        Me.PBEdit.Location = New System.Drawing.Point(1, 279)
        Me.PBEdit.Name = "PBEdit"
        Me.PBEdit.Size = New System.Drawing.Size(97, 25)
        Me.PBEdit.TabIndex = 16
        Me.PBEdit.TabStop = False
        '
        'PBAddContact
        '
        Me.PBAddContact.BackColor = System.Drawing.Color.Transparent
        Me.PBAddContact.Image = CType(resources.GetObject("PBAddContact.Image"), System.Drawing.Image)
        Me.PBAddContact.Location = New System.Drawing.Point(121, 263)
        Me.PBAddContact.Name = "PBAddContact"
        Me.PBAddContact.Size = New System.Drawing.Size(54, 42)
        Me.PBAddContact.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBAddContact.TabIndex = 15
        Me.PBAddContact.TabStop = False
        '
        'SettingPanel
        '
        Me.SettingPanel.BackgroundImage = CType(resources.GetObject("SettingPanel.BackgroundImage"), System.Drawing.Image)
        Me.SettingPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SettingPanel.Controls.Add(Me.Panel7)
        Me.SettingPanel.Controls.Add(Me.PictureBox15)
        Me.SettingPanel.Controls.Add(Me.PBOK)
        Me.SettingPanel.Controls.Add(Me.PBkeys)
        Me.SettingPanel.Controls.Add(Me.PBthemes)
        Me.SettingPanel.Controls.Add(Me.ThemesP)
        Me.SettingPanel.Controls.Add(Me.KeysP)
        Me.SettingPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingPanel.Location = New System.Drawing.Point(23, 49)
        Me.SettingPanel.Name = "SettingPanel"
        Me.SettingPanel.Size = New System.Drawing.Size(457, 320)
        Me.SettingPanel.TabIndex = 3
        Me.SettingPanel.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = My.Resources.Resources.BackImag
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.LinkLabel3)
        Me.Panel7.Controls.Add(Me.LinkLabel2)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Location = New System.Drawing.Point(102, 12)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(338, 296)
        Me.Panel7.TabIndex = 5
        Me.Panel7.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Location = New System.Drawing.Point(23, 234)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 15)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "author@mail.example"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.Location = New System.Drawing.Point(78, 273)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(161, 13)
        Me.LinkLabel3.TabIndex = 31
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Check Sample Author' Product"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Location = New System.Drawing.Point(54, 253)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(213, 13)
        Me.LinkLabel2.TabIndex = 30
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "www.author.example"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(10, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(318, 15)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Please Giveme Comments, Suggestion and Bug Report"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(23, 99)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(291, 28)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "If You have Any Type of idea For a New Software"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"then Say me"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Location = New System.Drawing.Point(46, 54)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(243, 41)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "This is User Friendly Programm."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Personly i am not Qualified S/W enginear"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Th"& _
            "is is My Hobbie"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Pericles", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(75, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(191, 15)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Developed By Sample Author ©"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Pericles", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(49, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(240, 21)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Crystal Phonebook v1.0"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(18, 135)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(64, 55)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 4
        Me.PictureBox15.TabStop = False
        '
        'PBOK
        '
        Me.PBOK.BackColor = System.Drawing.Color.Transparent
        Me.PBOK.Image = CType(resources.GetObject("PBOK.Image"), System.Drawing.Image)
        Me.PBOK.Location = New System.Drawing.Point(16, 253)
        Me.PBOK.Name = "PBOK"
        Me.PBOK.Size = New System.Drawing.Size(66, 55)
        Me.PBOK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBOK.TabIndex = 2
        Me.PBOK.TabStop = False
        '
        'PBkeys
        '
        Me.PBkeys.BackColor = System.Drawing.Color.Transparent
        Me.PBkeys.Image = My.Resources.Resources.g_med
        Me.PBkeys.Location = New System.Drawing.Point(18, 12)
        Me.PBkeys.Name = "PBkeys"
        Me.PBkeys.Size = New System.Drawing.Size(64, 55)
        Me.PBkeys.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBkeys.TabIndex = 3
        Me.PBkeys.TabStop = False
        '
        'PBthemes
        '
        Me.PBthemes.BackColor = System.Drawing.Color.Transparent
        Me.PBthemes.Image = CType(resources.GetObject("PBthemes.Image"), System.Drawing.Image)
        Me.PBthemes.Location = New System.Drawing.Point(18, 73)
        Me.PBthemes.Name = "PBthemes"
        Me.PBthemes.Size = New System.Drawing.Size(64, 55)
        Me.PBthemes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBthemes.TabIndex = 0
        Me.PBthemes.TabStop = False
        '
        'ThemesP
        '
        Me.ThemesP.BackgroundImage = My.Resources.Resources.phone34
        Me.ThemesP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ThemesP.Controls.Add(Me.Label2)
        Me.ThemesP.Controls.Add(Me.PictureBox7)
        Me.ThemesP.Controls.Add(Me.PictureBox6)
        Me.ThemesP.Controls.Add(Me.PictureBox5)
        Me.ThemesP.Controls.Add(Me.PictureBox4)
        Me.ThemesP.Controls.Add(Me.PictureBox3)
        Me.ThemesP.Controls.Add(Me.PictureBox2)
        Me.ThemesP.Location = New System.Drawing.Point(102, 12)
        Me.ThemesP.Name = "ThemesP"
        Me.ThemesP.Size = New System.Drawing.Size(338, 296)
        Me.ThemesP.TabIndex = 1
        Me.ThemesP.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(267, 291)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "2"
        Me.Label2.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(226, 164)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(103, 106)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 6
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(226, 22)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(103, 111)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(117, 165)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(103, 106)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(8, 164)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(103, 106)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(117, 22)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(103, 111)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(103, 111)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'KeysP
        '
        Me.KeysP.BackgroundImage = My.Resources.Resources.phone34
        Me.KeysP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.KeysP.Controls.Add(Me.txtSaveAddress)
        Me.KeysP.Controls.Add(Me.Button1)
        Me.KeysP.Controls.Add(Me.CBShowintaskbar)
        Me.KeysP.Controls.Add(Me.CBAlwayontop)
        Me.KeysP.Location = New System.Drawing.Point(102, 12)
        Me.KeysP.Name = "KeysP"
        Me.KeysP.Size = New System.Drawing.Size(338, 296)
        Me.KeysP.TabIndex = 0
        Me.KeysP.Visible = False
        '
        'txtSaveAddress
        '
        Me.txtSaveAddress.Location = New System.Drawing.Point(6, 75)
        Me.txtSaveAddress.Name = "txtSaveAddress"
        Me.txtSaveAddress.Size = New System.Drawing.Size(218, 20)
        Me.txtSaveAddress.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(227, 73)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Change Address"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CBShowintaskbar
        '
        Me.CBShowintaskbar.AutoSize = True
        Me.CBShowintaskbar.BackColor = System.Drawing.Color.Transparent
        Me.CBShowintaskbar.Checked = True
        Me.CBShowintaskbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBShowintaskbar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBShowintaskbar.ForeColor = System.Drawing.Color.White
        Me.CBShowintaskbar.Location = New System.Drawing.Point(9, 54)
        Me.CBShowintaskbar.Name = "CBShowintaskbar"
        Me.CBShowintaskbar.Size = New System.Drawing.Size(111, 17)
        Me.CBShowintaskbar.TabIndex = 3
        Me.CBShowintaskbar.Text = "Show in Taskbar"
        Me.CBShowintaskbar.UseVisualStyleBackColor = False
        '
        'CBAlwayontop
        '
        Me.CBAlwayontop.AutoSize = True
        Me.CBAlwayontop.BackColor = System.Drawing.Color.Transparent
        Me.CBAlwayontop.Checked = True
        Me.CBAlwayontop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBAlwayontop.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBAlwayontop.ForeColor = System.Drawing.Color.White
        Me.CBAlwayontop.Location = New System.Drawing.Point(9, 33)
        Me.CBAlwayontop.Name = "CBAlwayontop"
        Me.CBAlwayontop.Size = New System.Drawing.Size(100, 17)
        Me.CBAlwayontop.TabIndex = 2
        Me.CBAlwayontop.Text = "Alway On TOP"
        Me.CBAlwayontop.UseVisualStyleBackColor = False
        '
        'PBSave
        '
        Me.PBSave.BackColor = System.Drawing.Color.Transparent
        Me.PBSave.Enabled = False
        Me.PBSave.Image = CType(resources.GetObject("PBSave.Image"), System.Drawing.Image)
        Me.PBSave.Location = New System.Drawing.Point(181, 263)
        Me.PBSave.Name = "PBSave"
        Me.PBSave.Size = New System.Drawing.Size(54, 42)
        Me.PBSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBSave.TabIndex = 17
        Me.PBSave.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = My.Resources.Resources.phone
        Me.PictureBox1.Location = New System.Drawing.Point(9, 287)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(106, 106)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(106, 371)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 15)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "..."
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'PBEditdone
        '
        Me.PBEditdone.BackColor = System.Drawing.Color.Transparent
        Me.PBEditdone.Image = My.Resources.Resources.ButonOK
        Me.PBEditdone.Location = New System.Drawing.Point(157, 273)
        Me.PBEditdone.Name = "PBEditdone"
        Me.PBEditdone.Size = New System.Drawing.Size(45, 23)
        Me.PBEditdone.TabIndex = 21
        Me.PBEditdone.TabStop = False
        Me.PBEditdone.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(478, 372)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "0"
        Me.Label3.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(5, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(491, 403)
        Me.Panel1.TabIndex = 23
        Me.Panel1.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(196, 52)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(96, 13)
        Me.LinkLabel1.TabIndex = 16
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Submit A Problem !"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.ButonOK
        Me.PictureBox14.Image = My.Resources.Resources.ButonOK
        Me.PictureBox14.Location = New System.Drawing.Point(265, 368)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(41, 23)
        Me.PictureBox14.TabIndex = 4
        Me.PictureBox14.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox13)
        Me.GroupBox4.Controls.Add(Me.PictureBox12)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Location = New System.Drawing.Point(19, 275)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(457, 77)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "How to Change Contact Folder"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.Image = My.Resources.Resources.sd
        Me.PictureBox13.Location = New System.Drawing.Point(17, 31)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(57, 40)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox13.TabIndex = 10
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.Image = My.Resources.Resources.xs
        Me.PictureBox12.Location = New System.Drawing.Point(98, 31)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(333, 41)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox12.TabIndex = 9
        Me.PictureBox12.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(28, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(384, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Go Setting As show in Left side picture And Press the Button of Change address"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BackgroundImage = My.Resources.Resources.Background
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Location = New System.Drawing.Point(8, 2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(476, 34)
        Me.Panel6.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(94, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(299, 30)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "How to Use Crystal Phonebook"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.PictureBox9)
        Me.GroupBox3.Controls.Add(Me.PictureBox8)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(19, 69)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(457, 73)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "How to Add New Contact"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(151, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(231, 26)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "you must have Type First,last,cellphone number"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"before save contact"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.Image = My.Resources.Resources.OK
        Me.PictureBox9.Location = New System.Drawing.Point(382, 18)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(69, 50)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 3
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.Image = My.Resources.Resources.add_new
        Me.PictureBox8.Location = New System.Drawing.Point(75, 17)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(70, 50)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 1
        Me.PictureBox8.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(3, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Add Contact"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox10)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 145)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(457, 48)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "How to find Contact"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.Image = My.Resources.Resources.search1
        Me.PictureBox10.Location = New System.Drawing.Point(137, 10)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(189, 33)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox10.TabIndex = 5
        Me.PictureBox10.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(7, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Find Contact From List"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 196)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(457, 75)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "How to Edit Or Remove"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.Image = My.Resources.Resources.editremove
        Me.PictureBox11.Location = New System.Drawing.Point(257, 16)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(189, 42)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox11.TabIndex = 7
        Me.PictureBox11.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(6, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(238, 52)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Edit And Remove Contact"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Remamber ! You must Select a Number From List"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"before " & _
            "Edit Or Remove it"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"In edit field You cannot Change your First name"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Location = New System.Drawing.Point(180, 234)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(134, 15)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "author.alt@mail.example"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Miramonte", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(37, 183)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(265, 28)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Thanks You For Using CPB"
        '
        'Phonebook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.backphonbook
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(500, 400)
        Me.Controls.Add(Me.SettingPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.BorderPanel)
        Me.Controls.Add(Me.lblnum)
        Me.Controls.Add(Me.lblln)
        Me.Controls.Add(Me.txtCellPhone)
        Me.Controls.Add(Me.lblfn)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PBEditdone)
        Me.Controls.Add(Me.PBSave)
        Me.Controls.Add(Me.PBAddContact)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Phonebook"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Phonebook"
        Me.BorderPanel.ResumeLayout(False)
        Me.BorderPanel.PerformLayout()
        CType(Me.PBSetting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PBRemove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAddContact, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SettingPanel.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBkeys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBthemes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThemesP.ResumeLayout(False)
        Me.ThemesP.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KeysP.ResumeLayout(False)
        Me.KeysP.PerformLayout()
        CType(Me.PBSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEditdone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Phonelist As System.Windows.Forms.ListBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents TBSearch As System.Windows.Forms.TextBox
    Friend WithEvents lblfn As System.Windows.Forms.Label
    Friend WithEvents txtCellPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblln As System.Windows.Forms.Label
    Friend WithEvents lblnum As System.Windows.Forms.Label
    Friend WithEvents BorderPanel As System.Windows.Forms.Panel
    Friend WithEvents PBHelp As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PBAddContact As System.Windows.Forms.PictureBox
    Friend WithEvents PBClose As System.Windows.Forms.PictureBox
    Friend WithEvents PBSetting As System.Windows.Forms.PictureBox
    Friend WithEvents SettingPanel As System.Windows.Forms.Panel
    Friend WithEvents PBthemes As System.Windows.Forms.PictureBox
    Friend WithEvents ThemesP As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PBOK As System.Windows.Forms.PictureBox
    Friend WithEvents PBkeys As System.Windows.Forms.PictureBox
    Friend WithEvents PBSave As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents KeysP As System.Windows.Forms.Panel
    Friend WithEvents txtSaveAddress As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CBShowintaskbar As System.Windows.Forms.CheckBox
    Friend WithEvents CBAlwayontop As System.Windows.Forms.CheckBox
    Friend WithEvents PBEdit As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PBRemove As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PBEditdone As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

End Class
